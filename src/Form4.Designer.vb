Partial Class Form4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.IsSearch1 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.IsSearch2 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.IsSearch3 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.IsSearch4 = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.IsSearch5 = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.IsSearch6 = New System.Windows.Forms.CheckBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.IsSearch7 = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.IsSearch8 = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.IsSearch9 = New System.Windows.Forms.CheckBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.IsSearch10 = New System.Windows.Forms.CheckBox
        Me.SearchOldTo1 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ProfAddressFrom1 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ProfAddressNow1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO1 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW1 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM1 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProfIsProfile1 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SearchOldTo2 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProfAddressFrom2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProfAddressNow2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO2 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW2 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM2 = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.ProfIsProfile2 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.SearchOldTo3 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ProfAddressFrom3 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ProfAddressNow3 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO3 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW3 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM3 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.ProfIsProfile3 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.SearchOldTo4 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom4 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ProfAddressFrom4 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ProfAddressNow4 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO4 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW4 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM4 = New System.Windows.Forms.RadioButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.ProfIsProfile4 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword4 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.SearchOldTo5 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom5 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ProfAddressFrom5 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ProfAddressNow5 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO5 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW5 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM5 = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.ProfIsProfile5 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword5 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.SearchOldTo6 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom6 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ProfAddressFrom6 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ProfAddressNow6 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO6 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW6 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM6 = New System.Windows.Forms.RadioButton
        Me.Label41 = New System.Windows.Forms.Label
        Me.ProfIsProfile6 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword6 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.SearchOldTo7 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom7 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ProfAddressFrom7 = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.ProfAddressNow7 = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO7 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW7 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM7 = New System.Windows.Forms.RadioButton
        Me.Label48 = New System.Windows.Forms.Label
        Me.ProfIsProfile7 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword7 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.SearchOldTo8 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom8 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.ProfAddressFrom8 = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.ProfAddressNow8 = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO8 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW8 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM8 = New System.Windows.Forms.RadioButton
        Me.Label55 = New System.Windows.Forms.Label
        Me.ProfIsProfile8 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword8 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.SearchOldTo9 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom9 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.ProfAddressFrom9 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ProfAddressNow9 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO9 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW9 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM9 = New System.Windows.Forms.RadioButton
        Me.Label62 = New System.Windows.Forms.Label
        Me.ProfIsProfile9 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword9 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.SearchOldTo10 = New System.Windows.Forms.TextBox
        Me.SearchOldFrom10 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.ProfAddressFrom10 = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.ProfAddressNow10 = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.ProfSeibetsuO10 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuW10 = New System.Windows.Forms.RadioButton
        Me.ProfSeibetsuM10 = New System.Windows.Forms.RadioButton
        Me.Label69 = New System.Windows.Forms.Label
        Me.ProfIsProfile10 = New System.Windows.Forms.CheckBox
        Me.ProfKeyword10 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(389, 271)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(308, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(445, 250)
        Me.TabControl1.TabIndex = 170
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SearchOldTo1)
        Me.TabPage1.Controls.Add(Me.SearchOldFrom1)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.ProfAddressFrom1)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.ProfAddressNow1)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.ProfSeibetsuO1)
        Me.TabPage1.Controls.Add(Me.ProfSeibetsuW1)
        Me.TabPage1.Controls.Add(Me.ProfSeibetsuM1)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ProfIsProfile1)
        Me.TabPage1.Controls.Add(Me.ProfKeyword1)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.IsSearch1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(437, 225)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'IsSearch1
        '
        Me.IsSearch1.AutoSize = True
        Me.IsSearch1.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch1.Name = "IsSearch1"
        Me.IsSearch1.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch1.TabIndex = 213
        Me.IsSearch1.Text = "この検索条件で検索する"
        Me.IsSearch1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SearchOldTo2)
        Me.TabPage2.Controls.Add(Me.SearchOldFrom2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.ProfAddressFrom2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.ProfAddressNow2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.ProfSeibetsuO2)
        Me.TabPage2.Controls.Add(Me.ProfSeibetsuW2)
        Me.TabPage2.Controls.Add(Me.ProfSeibetsuM2)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.ProfIsProfile2)
        Me.TabPage2.Controls.Add(Me.ProfKeyword2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.IsSearch2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(437, 225)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'IsSearch2
        '
        Me.IsSearch2.AutoSize = True
        Me.IsSearch2.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch2.Name = "IsSearch2"
        Me.IsSearch2.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch2.TabIndex = 213
        Me.IsSearch2.Text = "この検索条件で検索する"
        Me.IsSearch2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SearchOldTo3)
        Me.TabPage3.Controls.Add(Me.SearchOldFrom3)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.ProfAddressFrom3)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.ProfAddressNow3)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.ProfSeibetsuO3)
        Me.TabPage3.Controls.Add(Me.ProfSeibetsuW3)
        Me.TabPage3.Controls.Add(Me.ProfSeibetsuM3)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.ProfIsProfile3)
        Me.TabPage3.Controls.Add(Me.ProfKeyword3)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.IsSearch3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(437, 225)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'IsSearch3
        '
        Me.IsSearch3.AutoSize = True
        Me.IsSearch3.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch3.Name = "IsSearch3"
        Me.IsSearch3.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch3.TabIndex = 213
        Me.IsSearch3.Text = "この検索条件で検索する"
        Me.IsSearch3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SearchOldTo4)
        Me.TabPage4.Controls.Add(Me.SearchOldFrom4)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.ProfAddressFrom4)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.ProfAddressNow4)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.ProfSeibetsuO4)
        Me.TabPage4.Controls.Add(Me.ProfSeibetsuW4)
        Me.TabPage4.Controls.Add(Me.ProfSeibetsuM4)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.ProfIsProfile4)
        Me.TabPage4.Controls.Add(Me.ProfKeyword4)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.IsSearch4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(437, 225)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'IsSearch4
        '
        Me.IsSearch4.AutoSize = True
        Me.IsSearch4.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch4.Name = "IsSearch4"
        Me.IsSearch4.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch4.TabIndex = 213
        Me.IsSearch4.Text = "この検索条件で検索する"
        Me.IsSearch4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SearchOldTo5)
        Me.TabPage5.Controls.Add(Me.SearchOldFrom5)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.ProfAddressFrom5)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.ProfAddressNow5)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.ProfSeibetsuO5)
        Me.TabPage5.Controls.Add(Me.ProfSeibetsuW5)
        Me.TabPage5.Controls.Add(Me.ProfSeibetsuM5)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.ProfIsProfile5)
        Me.TabPage5.Controls.Add(Me.ProfKeyword5)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.IsSearch5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(437, 225)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'IsSearch5
        '
        Me.IsSearch5.AutoSize = True
        Me.IsSearch5.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch5.Name = "IsSearch5"
        Me.IsSearch5.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch5.TabIndex = 213
        Me.IsSearch5.Text = "この検索条件で検索する"
        Me.IsSearch5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SearchOldTo6)
        Me.TabPage6.Controls.Add(Me.SearchOldFrom6)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.ProfAddressFrom6)
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.ProfAddressNow6)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.ProfSeibetsuO6)
        Me.TabPage6.Controls.Add(Me.ProfSeibetsuW6)
        Me.TabPage6.Controls.Add(Me.ProfSeibetsuM6)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.ProfIsProfile6)
        Me.TabPage6.Controls.Add(Me.ProfKeyword6)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.IsSearch6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(437, 225)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'IsSearch6
        '
        Me.IsSearch6.AutoSize = True
        Me.IsSearch6.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch6.Name = "IsSearch6"
        Me.IsSearch6.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch6.TabIndex = 213
        Me.IsSearch6.Text = "この検索条件で検索する"
        Me.IsSearch6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SearchOldTo7)
        Me.TabPage7.Controls.Add(Me.SearchOldFrom7)
        Me.TabPage7.Controls.Add(Me.Label43)
        Me.TabPage7.Controls.Add(Me.ProfAddressFrom7)
        Me.TabPage7.Controls.Add(Me.Label44)
        Me.TabPage7.Controls.Add(Me.ProfAddressNow7)
        Me.TabPage7.Controls.Add(Me.Label45)
        Me.TabPage7.Controls.Add(Me.Label46)
        Me.TabPage7.Controls.Add(Me.Label47)
        Me.TabPage7.Controls.Add(Me.ProfSeibetsuO7)
        Me.TabPage7.Controls.Add(Me.ProfSeibetsuW7)
        Me.TabPage7.Controls.Add(Me.ProfSeibetsuM7)
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.ProfIsProfile7)
        Me.TabPage7.Controls.Add(Me.ProfKeyword7)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.IsSearch7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(437, 225)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'IsSearch7
        '
        Me.IsSearch7.AutoSize = True
        Me.IsSearch7.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch7.Name = "IsSearch7"
        Me.IsSearch7.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch7.TabIndex = 213
        Me.IsSearch7.Text = "この検索条件で検索する"
        Me.IsSearch7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SearchOldTo8)
        Me.TabPage8.Controls.Add(Me.SearchOldFrom8)
        Me.TabPage8.Controls.Add(Me.Label50)
        Me.TabPage8.Controls.Add(Me.ProfAddressFrom8)
        Me.TabPage8.Controls.Add(Me.Label51)
        Me.TabPage8.Controls.Add(Me.ProfAddressNow8)
        Me.TabPage8.Controls.Add(Me.Label52)
        Me.TabPage8.Controls.Add(Me.Label53)
        Me.TabPage8.Controls.Add(Me.Label54)
        Me.TabPage8.Controls.Add(Me.ProfSeibetsuO8)
        Me.TabPage8.Controls.Add(Me.ProfSeibetsuW8)
        Me.TabPage8.Controls.Add(Me.ProfSeibetsuM8)
        Me.TabPage8.Controls.Add(Me.Label55)
        Me.TabPage8.Controls.Add(Me.ProfIsProfile8)
        Me.TabPage8.Controls.Add(Me.ProfKeyword8)
        Me.TabPage8.Controls.Add(Me.Label56)
        Me.TabPage8.Controls.Add(Me.IsSearch8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(437, 225)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'IsSearch8
        '
        Me.IsSearch8.AutoSize = True
        Me.IsSearch8.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch8.Name = "IsSearch8"
        Me.IsSearch8.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch8.TabIndex = 213
        Me.IsSearch8.Text = "この検索条件で検索する"
        Me.IsSearch8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.SearchOldTo9)
        Me.TabPage9.Controls.Add(Me.SearchOldFrom9)
        Me.TabPage9.Controls.Add(Me.Label57)
        Me.TabPage9.Controls.Add(Me.ProfAddressFrom9)
        Me.TabPage9.Controls.Add(Me.Label58)
        Me.TabPage9.Controls.Add(Me.ProfAddressNow9)
        Me.TabPage9.Controls.Add(Me.Label59)
        Me.TabPage9.Controls.Add(Me.Label60)
        Me.TabPage9.Controls.Add(Me.Label61)
        Me.TabPage9.Controls.Add(Me.ProfSeibetsuO9)
        Me.TabPage9.Controls.Add(Me.ProfSeibetsuW9)
        Me.TabPage9.Controls.Add(Me.ProfSeibetsuM9)
        Me.TabPage9.Controls.Add(Me.Label62)
        Me.TabPage9.Controls.Add(Me.ProfIsProfile9)
        Me.TabPage9.Controls.Add(Me.ProfKeyword9)
        Me.TabPage9.Controls.Add(Me.Label63)
        Me.TabPage9.Controls.Add(Me.IsSearch9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(437, 225)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'IsSearch9
        '
        Me.IsSearch9.AutoSize = True
        Me.IsSearch9.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch9.Name = "IsSearch9"
        Me.IsSearch9.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch9.TabIndex = 213
        Me.IsSearch9.Text = "この検索条件で検索する"
        Me.IsSearch9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.SearchOldTo10)
        Me.TabPage10.Controls.Add(Me.SearchOldFrom10)
        Me.TabPage10.Controls.Add(Me.Label64)
        Me.TabPage10.Controls.Add(Me.ProfAddressFrom10)
        Me.TabPage10.Controls.Add(Me.Label65)
        Me.TabPage10.Controls.Add(Me.ProfAddressNow10)
        Me.TabPage10.Controls.Add(Me.Label66)
        Me.TabPage10.Controls.Add(Me.Label67)
        Me.TabPage10.Controls.Add(Me.Label68)
        Me.TabPage10.Controls.Add(Me.ProfSeibetsuO10)
        Me.TabPage10.Controls.Add(Me.ProfSeibetsuW10)
        Me.TabPage10.Controls.Add(Me.ProfSeibetsuM10)
        Me.TabPage10.Controls.Add(Me.Label69)
        Me.TabPage10.Controls.Add(Me.ProfIsProfile10)
        Me.TabPage10.Controls.Add(Me.ProfKeyword10)
        Me.TabPage10.Controls.Add(Me.Label70)
        Me.TabPage10.Controls.Add(Me.IsSearch10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(437, 225)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'IsSearch10
        '
        Me.IsSearch10.AutoSize = True
        Me.IsSearch10.Location = New System.Drawing.Point(20, 15)
        Me.IsSearch10.Name = "IsSearch10"
        Me.IsSearch10.Size = New System.Drawing.Size(143, 16)
        Me.IsSearch10.TabIndex = 213
        Me.IsSearch10.Text = "この検索条件で検索する"
        Me.IsSearch10.UseVisualStyleBackColor = True
        '
        'SearchOldTo1
        '
        Me.SearchOldTo1.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo1.Name = "SearchOldTo1"
        Me.SearchOldTo1.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo1.TabIndex = 229
        '
        'SearchOldFrom1
        '
        Me.SearchOldFrom1.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom1.Name = "SearchOldFrom1"
        Me.SearchOldFrom1.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom1.TabIndex = 228
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 172)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 227
        Me.Label22.Text = "出身地"
        '
        'ProfAddressFrom1
        '
        Me.ProfAddressFrom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom1.FormattingEnabled = True
        Me.ProfAddressFrom1.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom1.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom1.Name = "ProfAddressFrom1"
        Me.ProfAddressFrom1.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom1.TabIndex = 226
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 146)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 225
        Me.Label16.Text = "現住所"
        '
        'ProfAddressNow1
        '
        Me.ProfAddressNow1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow1.FormattingEnabled = True
        Me.ProfAddressNow1.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow1.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow1.Name = "ProfAddressNow1"
        Me.ProfAddressNow1.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow1.TabIndex = 224
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(263, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 223
        Me.Label7.Text = "歳"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(153, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 222
        Me.Label11.Text = "～"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 221
        Me.Label15.Text = "年齢"
        '
        'ProfSeibetsuO1
        '
        Me.ProfSeibetsuO1.AutoSize = True
        Me.ProfSeibetsuO1.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO1.Name = "ProfSeibetsuO1"
        Me.ProfSeibetsuO1.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO1.TabIndex = 220
        Me.ProfSeibetsuO1.TabStop = True
        Me.ProfSeibetsuO1.Text = "問わない"
        Me.ProfSeibetsuO1.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW1
        '
        Me.ProfSeibetsuW1.AutoSize = True
        Me.ProfSeibetsuW1.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW1.Name = "ProfSeibetsuW1"
        Me.ProfSeibetsuW1.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW1.TabIndex = 219
        Me.ProfSeibetsuW1.TabStop = True
        Me.ProfSeibetsuW1.Text = "女性"
        Me.ProfSeibetsuW1.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM1
        '
        Me.ProfSeibetsuM1.AutoSize = True
        Me.ProfSeibetsuM1.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM1.Name = "ProfSeibetsuM1"
        Me.ProfSeibetsuM1.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM1.TabIndex = 218
        Me.ProfSeibetsuM1.TabStop = True
        Me.ProfSeibetsuM1.Text = "男性"
        Me.ProfSeibetsuM1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "性別"
        '
        'ProfIsProfile1
        '
        Me.ProfIsProfile1.AutoSize = True
        Me.ProfIsProfile1.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile1.Name = "ProfIsProfile1"
        Me.ProfIsProfile1.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile1.TabIndex = 216
        Me.ProfIsProfile1.Text = "自己紹介を含める"
        Me.ProfIsProfile1.UseVisualStyleBackColor = True
        '
        'ProfKeyword1
        '
        Me.ProfKeyword1.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword1.Name = "ProfKeyword1"
        Me.ProfKeyword1.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword1.TabIndex = 214
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 215
        Me.Label5.Text = "検索キーワード"
        '
        'SearchOldTo2
        '
        Me.SearchOldTo2.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo2.Name = "SearchOldTo2"
        Me.SearchOldTo2.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo2.TabIndex = 229
        '
        'SearchOldFrom2
        '
        Me.SearchOldFrom2.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom2.Name = "SearchOldFrom2"
        Me.SearchOldFrom2.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom2.TabIndex = 228
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "出身地"
        '
        'ProfAddressFrom2
        '
        Me.ProfAddressFrom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom2.FormattingEnabled = True
        Me.ProfAddressFrom2.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom2.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom2.Name = "ProfAddressFrom2"
        Me.ProfAddressFrom2.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom2.TabIndex = 226
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "現住所"
        '
        'ProfAddressNow2
        '
        Me.ProfAddressNow2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow2.FormattingEnabled = True
        Me.ProfAddressNow2.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow2.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow2.Name = "ProfAddressNow2"
        Me.ProfAddressNow2.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow2.TabIndex = 224
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(263, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 223
        Me.Label3.Text = "歳"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(153, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 222
        Me.Label4.Text = "～"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 221
        Me.Label8.Text = "年齢"
        '
        'ProfSeibetsuO2
        '
        Me.ProfSeibetsuO2.AutoSize = True
        Me.ProfSeibetsuO2.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO2.Name = "ProfSeibetsuO2"
        Me.ProfSeibetsuO2.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO2.TabIndex = 220
        Me.ProfSeibetsuO2.TabStop = True
        Me.ProfSeibetsuO2.Text = "問わない"
        Me.ProfSeibetsuO2.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW2
        '
        Me.ProfSeibetsuW2.AutoSize = True
        Me.ProfSeibetsuW2.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW2.Name = "ProfSeibetsuW2"
        Me.ProfSeibetsuW2.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW2.TabIndex = 219
        Me.ProfSeibetsuW2.TabStop = True
        Me.ProfSeibetsuW2.Text = "女性"
        Me.ProfSeibetsuW2.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM2
        '
        Me.ProfSeibetsuM2.AutoSize = True
        Me.ProfSeibetsuM2.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM2.Name = "ProfSeibetsuM2"
        Me.ProfSeibetsuM2.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM2.TabIndex = 218
        Me.ProfSeibetsuM2.TabStop = True
        Me.ProfSeibetsuM2.Text = "男性"
        Me.ProfSeibetsuM2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 217
        Me.Label9.Text = "性別"
        '
        'ProfIsProfile2
        '
        Me.ProfIsProfile2.AutoSize = True
        Me.ProfIsProfile2.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile2.Name = "ProfIsProfile2"
        Me.ProfIsProfile2.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile2.TabIndex = 216
        Me.ProfIsProfile2.Text = "自己紹介を含める"
        Me.ProfIsProfile2.UseVisualStyleBackColor = True
        '
        'ProfKeyword2
        '
        Me.ProfKeyword2.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword2.Name = "ProfKeyword2"
        Me.ProfKeyword2.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword2.TabIndex = 214
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 215
        Me.Label10.Text = "検索キーワード"
        '
        'SearchOldTo3
        '
        Me.SearchOldTo3.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo3.Name = "SearchOldTo3"
        Me.SearchOldTo3.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo3.TabIndex = 229
        '
        'SearchOldFrom3
        '
        Me.SearchOldFrom3.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom3.Name = "SearchOldFrom3"
        Me.SearchOldFrom3.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom3.TabIndex = 228
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 172)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 227
        Me.Label12.Text = "出身地"
        '
        'ProfAddressFrom3
        '
        Me.ProfAddressFrom3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom3.FormattingEnabled = True
        Me.ProfAddressFrom3.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom3.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom3.Name = "ProfAddressFrom3"
        Me.ProfAddressFrom3.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom3.TabIndex = 226
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 225
        Me.Label13.Text = "現住所"
        '
        'ProfAddressNow3
        '
        Me.ProfAddressNow3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow3.FormattingEnabled = True
        Me.ProfAddressNow3.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow3.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow3.Name = "ProfAddressNow3"
        Me.ProfAddressNow3.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow3.TabIndex = 224
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(263, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 223
        Me.Label14.Text = "歳"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(153, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 222
        Me.Label17.Text = "～"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 221
        Me.Label18.Text = "年齢"
        '
        'ProfSeibetsuO3
        '
        Me.ProfSeibetsuO3.AutoSize = True
        Me.ProfSeibetsuO3.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO3.Name = "ProfSeibetsuO3"
        Me.ProfSeibetsuO3.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO3.TabIndex = 220
        Me.ProfSeibetsuO3.TabStop = True
        Me.ProfSeibetsuO3.Text = "問わない"
        Me.ProfSeibetsuO3.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW3
        '
        Me.ProfSeibetsuW3.AutoSize = True
        Me.ProfSeibetsuW3.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW3.Name = "ProfSeibetsuW3"
        Me.ProfSeibetsuW3.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW3.TabIndex = 219
        Me.ProfSeibetsuW3.TabStop = True
        Me.ProfSeibetsuW3.Text = "女性"
        Me.ProfSeibetsuW3.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM3
        '
        Me.ProfSeibetsuM3.AutoSize = True
        Me.ProfSeibetsuM3.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM3.Name = "ProfSeibetsuM3"
        Me.ProfSeibetsuM3.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM3.TabIndex = 218
        Me.ProfSeibetsuM3.TabStop = True
        Me.ProfSeibetsuM3.Text = "男性"
        Me.ProfSeibetsuM3.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 94)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 217
        Me.Label19.Text = "性別"
        '
        'ProfIsProfile3
        '
        Me.ProfIsProfile3.AutoSize = True
        Me.ProfIsProfile3.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile3.Name = "ProfIsProfile3"
        Me.ProfIsProfile3.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile3.TabIndex = 216
        Me.ProfIsProfile3.Text = "自己紹介を含める"
        Me.ProfIsProfile3.UseVisualStyleBackColor = True
        '
        'ProfKeyword3
        '
        Me.ProfKeyword3.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword3.Name = "ProfKeyword3"
        Me.ProfKeyword3.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword3.TabIndex = 214
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 12)
        Me.Label20.TabIndex = 215
        Me.Label20.Text = "検索キーワード"
        '
        'SearchOldTo4
        '
        Me.SearchOldTo4.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo4.Name = "SearchOldTo4"
        Me.SearchOldTo4.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo4.TabIndex = 229
        '
        'SearchOldFrom4
        '
        Me.SearchOldFrom4.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom4.Name = "SearchOldFrom4"
        Me.SearchOldFrom4.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom4.TabIndex = 228
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.TabIndex = 227
        Me.Label21.Text = "出身地"
        '
        'ProfAddressFrom4
        '
        Me.ProfAddressFrom4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom4.FormattingEnabled = True
        Me.ProfAddressFrom4.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom4.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom4.Name = "ProfAddressFrom4"
        Me.ProfAddressFrom4.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom4.TabIndex = 226
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(18, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 12)
        Me.Label23.TabIndex = 225
        Me.Label23.Text = "現住所"
        '
        'ProfAddressNow4
        '
        Me.ProfAddressNow4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow4.FormattingEnabled = True
        Me.ProfAddressNow4.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow4.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow4.Name = "ProfAddressNow4"
        Me.ProfAddressNow4.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow4.TabIndex = 224
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(263, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 223
        Me.Label24.Text = "歳"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(153, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 222
        Me.Label25.Text = "～"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(18, 120)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 221
        Me.Label26.Text = "年齢"
        '
        'ProfSeibetsuO4
        '
        Me.ProfSeibetsuO4.AutoSize = True
        Me.ProfSeibetsuO4.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO4.Name = "ProfSeibetsuO4"
        Me.ProfSeibetsuO4.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO4.TabIndex = 220
        Me.ProfSeibetsuO4.TabStop = True
        Me.ProfSeibetsuO4.Text = "問わない"
        Me.ProfSeibetsuO4.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW4
        '
        Me.ProfSeibetsuW4.AutoSize = True
        Me.ProfSeibetsuW4.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW4.Name = "ProfSeibetsuW4"
        Me.ProfSeibetsuW4.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW4.TabIndex = 219
        Me.ProfSeibetsuW4.TabStop = True
        Me.ProfSeibetsuW4.Text = "女性"
        Me.ProfSeibetsuW4.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM4
        '
        Me.ProfSeibetsuM4.AutoSize = True
        Me.ProfSeibetsuM4.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM4.Name = "ProfSeibetsuM4"
        Me.ProfSeibetsuM4.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM4.TabIndex = 218
        Me.ProfSeibetsuM4.TabStop = True
        Me.ProfSeibetsuM4.Text = "男性"
        Me.ProfSeibetsuM4.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(18, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 217
        Me.Label27.Text = "性別"
        '
        'ProfIsProfile4
        '
        Me.ProfIsProfile4.AutoSize = True
        Me.ProfIsProfile4.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile4.Name = "ProfIsProfile4"
        Me.ProfIsProfile4.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile4.TabIndex = 216
        Me.ProfIsProfile4.Text = "自己紹介を含める"
        Me.ProfIsProfile4.UseVisualStyleBackColor = True
        '
        'ProfKeyword4
        '
        Me.ProfKeyword4.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword4.Name = "ProfKeyword4"
        Me.ProfKeyword4.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword4.TabIndex = 214
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(18, 43)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 12)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "検索キーワード"
        '
        'SearchOldTo5
        '
        Me.SearchOldTo5.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo5.Name = "SearchOldTo5"
        Me.SearchOldTo5.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo5.TabIndex = 229
        '
        'SearchOldFrom5
        '
        Me.SearchOldFrom5.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom5.Name = "SearchOldFrom5"
        Me.SearchOldFrom5.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom5.TabIndex = 228
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(18, 172)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 227
        Me.Label29.Text = "出身地"
        '
        'ProfAddressFrom5
        '
        Me.ProfAddressFrom5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom5.FormattingEnabled = True
        Me.ProfAddressFrom5.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom5.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom5.Name = "ProfAddressFrom5"
        Me.ProfAddressFrom5.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom5.TabIndex = 226
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(18, 146)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 12)
        Me.Label30.TabIndex = 225
        Me.Label30.Text = "現住所"
        '
        'ProfAddressNow5
        '
        Me.ProfAddressNow5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow5.FormattingEnabled = True
        Me.ProfAddressNow5.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow5.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow5.Name = "ProfAddressNow5"
        Me.ProfAddressNow5.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow5.TabIndex = 224
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(263, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 223
        Me.Label31.Text = "歳"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(153, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 222
        Me.Label32.Text = "～"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 120)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 221
        Me.Label33.Text = "年齢"
        '
        'ProfSeibetsuO5
        '
        Me.ProfSeibetsuO5.AutoSize = True
        Me.ProfSeibetsuO5.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO5.Name = "ProfSeibetsuO5"
        Me.ProfSeibetsuO5.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO5.TabIndex = 220
        Me.ProfSeibetsuO5.TabStop = True
        Me.ProfSeibetsuO5.Text = "問わない"
        Me.ProfSeibetsuO5.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW5
        '
        Me.ProfSeibetsuW5.AutoSize = True
        Me.ProfSeibetsuW5.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW5.Name = "ProfSeibetsuW5"
        Me.ProfSeibetsuW5.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW5.TabIndex = 219
        Me.ProfSeibetsuW5.TabStop = True
        Me.ProfSeibetsuW5.Text = "女性"
        Me.ProfSeibetsuW5.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM5
        '
        Me.ProfSeibetsuM5.AutoSize = True
        Me.ProfSeibetsuM5.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM5.Name = "ProfSeibetsuM5"
        Me.ProfSeibetsuM5.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM5.TabIndex = 218
        Me.ProfSeibetsuM5.TabStop = True
        Me.ProfSeibetsuM5.Text = "男性"
        Me.ProfSeibetsuM5.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(18, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 12)
        Me.Label34.TabIndex = 217
        Me.Label34.Text = "性別"
        '
        'ProfIsProfile5
        '
        Me.ProfIsProfile5.AutoSize = True
        Me.ProfIsProfile5.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile5.Name = "ProfIsProfile5"
        Me.ProfIsProfile5.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile5.TabIndex = 216
        Me.ProfIsProfile5.Text = "自己紹介を含める"
        Me.ProfIsProfile5.UseVisualStyleBackColor = True
        '
        'ProfKeyword5
        '
        Me.ProfKeyword5.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword5.Name = "ProfKeyword5"
        Me.ProfKeyword5.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword5.TabIndex = 214
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(18, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 12)
        Me.Label35.TabIndex = 215
        Me.Label35.Text = "検索キーワード"
        '
        'SearchOldTo6
        '
        Me.SearchOldTo6.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo6.Name = "SearchOldTo6"
        Me.SearchOldTo6.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo6.TabIndex = 229
        '
        'SearchOldFrom6
        '
        Me.SearchOldFrom6.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom6.Name = "SearchOldFrom6"
        Me.SearchOldFrom6.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom6.TabIndex = 228
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(18, 172)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 227
        Me.Label36.Text = "出身地"
        '
        'ProfAddressFrom6
        '
        Me.ProfAddressFrom6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom6.FormattingEnabled = True
        Me.ProfAddressFrom6.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom6.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom6.Name = "ProfAddressFrom6"
        Me.ProfAddressFrom6.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom6.TabIndex = 226
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(18, 146)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 225
        Me.Label37.Text = "現住所"
        '
        'ProfAddressNow6
        '
        Me.ProfAddressNow6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow6.FormattingEnabled = True
        Me.ProfAddressNow6.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow6.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow6.Name = "ProfAddressNow6"
        Me.ProfAddressNow6.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow6.TabIndex = 224
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(263, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 223
        Me.Label38.Text = "歳"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(153, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(17, 12)
        Me.Label39.TabIndex = 222
        Me.Label39.Text = "～"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(18, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 221
        Me.Label40.Text = "年齢"
        '
        'ProfSeibetsuO6
        '
        Me.ProfSeibetsuO6.AutoSize = True
        Me.ProfSeibetsuO6.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO6.Name = "ProfSeibetsuO6"
        Me.ProfSeibetsuO6.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO6.TabIndex = 220
        Me.ProfSeibetsuO6.TabStop = True
        Me.ProfSeibetsuO6.Text = "問わない"
        Me.ProfSeibetsuO6.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW6
        '
        Me.ProfSeibetsuW6.AutoSize = True
        Me.ProfSeibetsuW6.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW6.Name = "ProfSeibetsuW6"
        Me.ProfSeibetsuW6.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW6.TabIndex = 219
        Me.ProfSeibetsuW6.TabStop = True
        Me.ProfSeibetsuW6.Text = "女性"
        Me.ProfSeibetsuW6.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM6
        '
        Me.ProfSeibetsuM6.AutoSize = True
        Me.ProfSeibetsuM6.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM6.Name = "ProfSeibetsuM6"
        Me.ProfSeibetsuM6.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM6.TabIndex = 218
        Me.ProfSeibetsuM6.TabStop = True
        Me.ProfSeibetsuM6.Text = "男性"
        Me.ProfSeibetsuM6.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(18, 94)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 12)
        Me.Label41.TabIndex = 217
        Me.Label41.Text = "性別"
        '
        'ProfIsProfile6
        '
        Me.ProfIsProfile6.AutoSize = True
        Me.ProfIsProfile6.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile6.Name = "ProfIsProfile6"
        Me.ProfIsProfile6.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile6.TabIndex = 216
        Me.ProfIsProfile6.Text = "自己紹介を含める"
        Me.ProfIsProfile6.UseVisualStyleBackColor = True
        '
        'ProfKeyword6
        '
        Me.ProfKeyword6.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword6.Name = "ProfKeyword6"
        Me.ProfKeyword6.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword6.TabIndex = 214
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(18, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 12)
        Me.Label42.TabIndex = 215
        Me.Label42.Text = "検索キーワード"
        '
        'SearchOldTo7
        '
        Me.SearchOldTo7.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo7.Name = "SearchOldTo7"
        Me.SearchOldTo7.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo7.TabIndex = 229
        '
        'SearchOldFrom7
        '
        Me.SearchOldFrom7.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom7.Name = "SearchOldFrom7"
        Me.SearchOldFrom7.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom7.TabIndex = 228
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(18, 172)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 12)
        Me.Label43.TabIndex = 227
        Me.Label43.Text = "出身地"
        '
        'ProfAddressFrom7
        '
        Me.ProfAddressFrom7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom7.FormattingEnabled = True
        Me.ProfAddressFrom7.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom7.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom7.Name = "ProfAddressFrom7"
        Me.ProfAddressFrom7.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom7.TabIndex = 226
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(18, 146)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 225
        Me.Label44.Text = "現住所"
        '
        'ProfAddressNow7
        '
        Me.ProfAddressNow7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow7.FormattingEnabled = True
        Me.ProfAddressNow7.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow7.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow7.Name = "ProfAddressNow7"
        Me.ProfAddressNow7.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow7.TabIndex = 224
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(263, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 12)
        Me.Label45.TabIndex = 223
        Me.Label45.Text = "歳"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(153, 120)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 222
        Me.Label46.Text = "～"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(18, 120)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 12)
        Me.Label47.TabIndex = 221
        Me.Label47.Text = "年齢"
        '
        'ProfSeibetsuO7
        '
        Me.ProfSeibetsuO7.AutoSize = True
        Me.ProfSeibetsuO7.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO7.Name = "ProfSeibetsuO7"
        Me.ProfSeibetsuO7.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO7.TabIndex = 220
        Me.ProfSeibetsuO7.TabStop = True
        Me.ProfSeibetsuO7.Text = "問わない"
        Me.ProfSeibetsuO7.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW7
        '
        Me.ProfSeibetsuW7.AutoSize = True
        Me.ProfSeibetsuW7.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW7.Name = "ProfSeibetsuW7"
        Me.ProfSeibetsuW7.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW7.TabIndex = 219
        Me.ProfSeibetsuW7.TabStop = True
        Me.ProfSeibetsuW7.Text = "女性"
        Me.ProfSeibetsuW7.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM7
        '
        Me.ProfSeibetsuM7.AutoSize = True
        Me.ProfSeibetsuM7.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM7.Name = "ProfSeibetsuM7"
        Me.ProfSeibetsuM7.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM7.TabIndex = 218
        Me.ProfSeibetsuM7.TabStop = True
        Me.ProfSeibetsuM7.Text = "男性"
        Me.ProfSeibetsuM7.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(18, 94)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 217
        Me.Label48.Text = "性別"
        '
        'ProfIsProfile7
        '
        Me.ProfIsProfile7.AutoSize = True
        Me.ProfIsProfile7.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile7.Name = "ProfIsProfile7"
        Me.ProfIsProfile7.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile7.TabIndex = 216
        Me.ProfIsProfile7.Text = "自己紹介を含める"
        Me.ProfIsProfile7.UseVisualStyleBackColor = True
        '
        'ProfKeyword7
        '
        Me.ProfKeyword7.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword7.Name = "ProfKeyword7"
        Me.ProfKeyword7.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword7.TabIndex = 214
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(18, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 12)
        Me.Label49.TabIndex = 215
        Me.Label49.Text = "検索キーワード"
        '
        'SearchOldTo8
        '
        Me.SearchOldTo8.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo8.Name = "SearchOldTo8"
        Me.SearchOldTo8.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo8.TabIndex = 229
        '
        'SearchOldFrom8
        '
        Me.SearchOldFrom8.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom8.Name = "SearchOldFrom8"
        Me.SearchOldFrom8.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom8.TabIndex = 228
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(18, 172)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 12)
        Me.Label50.TabIndex = 227
        Me.Label50.Text = "出身地"
        '
        'ProfAddressFrom8
        '
        Me.ProfAddressFrom8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom8.FormattingEnabled = True
        Me.ProfAddressFrom8.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom8.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom8.Name = "ProfAddressFrom8"
        Me.ProfAddressFrom8.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom8.TabIndex = 226
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(18, 146)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 12)
        Me.Label51.TabIndex = 225
        Me.Label51.Text = "現住所"
        '
        'ProfAddressNow8
        '
        Me.ProfAddressNow8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow8.FormattingEnabled = True
        Me.ProfAddressNow8.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow8.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow8.Name = "ProfAddressNow8"
        Me.ProfAddressNow8.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow8.TabIndex = 224
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(263, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 12)
        Me.Label52.TabIndex = 223
        Me.Label52.Text = "歳"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(153, 120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 12)
        Me.Label53.TabIndex = 222
        Me.Label53.Text = "～"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(18, 120)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 221
        Me.Label54.Text = "年齢"
        '
        'ProfSeibetsuO8
        '
        Me.ProfSeibetsuO8.AutoSize = True
        Me.ProfSeibetsuO8.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO8.Name = "ProfSeibetsuO8"
        Me.ProfSeibetsuO8.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO8.TabIndex = 220
        Me.ProfSeibetsuO8.TabStop = True
        Me.ProfSeibetsuO8.Text = "問わない"
        Me.ProfSeibetsuO8.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW8
        '
        Me.ProfSeibetsuW8.AutoSize = True
        Me.ProfSeibetsuW8.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW8.Name = "ProfSeibetsuW8"
        Me.ProfSeibetsuW8.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW8.TabIndex = 219
        Me.ProfSeibetsuW8.TabStop = True
        Me.ProfSeibetsuW8.Text = "女性"
        Me.ProfSeibetsuW8.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM8
        '
        Me.ProfSeibetsuM8.AutoSize = True
        Me.ProfSeibetsuM8.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM8.Name = "ProfSeibetsuM8"
        Me.ProfSeibetsuM8.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM8.TabIndex = 218
        Me.ProfSeibetsuM8.TabStop = True
        Me.ProfSeibetsuM8.Text = "男性"
        Me.ProfSeibetsuM8.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(18, 94)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 12)
        Me.Label55.TabIndex = 217
        Me.Label55.Text = "性別"
        '
        'ProfIsProfile8
        '
        Me.ProfIsProfile8.AutoSize = True
        Me.ProfIsProfile8.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile8.Name = "ProfIsProfile8"
        Me.ProfIsProfile8.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile8.TabIndex = 216
        Me.ProfIsProfile8.Text = "自己紹介を含める"
        Me.ProfIsProfile8.UseVisualStyleBackColor = True
        '
        'ProfKeyword8
        '
        Me.ProfKeyword8.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword8.Name = "ProfKeyword8"
        Me.ProfKeyword8.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword8.TabIndex = 214
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(18, 43)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 12)
        Me.Label56.TabIndex = 215
        Me.Label56.Text = "検索キーワード"
        '
        'SearchOldTo9
        '
        Me.SearchOldTo9.Location = New System.Drawing.Point(177, 117)
        Me.SearchOldTo9.Name = "SearchOldTo9"
        Me.SearchOldTo9.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo9.TabIndex = 229
        '
        'SearchOldFrom9
        '
        Me.SearchOldFrom9.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom9.Name = "SearchOldFrom9"
        Me.SearchOldFrom9.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom9.TabIndex = 228
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(18, 172)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(41, 12)
        Me.Label57.TabIndex = 227
        Me.Label57.Text = "出身地"
        '
        'ProfAddressFrom9
        '
        Me.ProfAddressFrom9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom9.FormattingEnabled = True
        Me.ProfAddressFrom9.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom9.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom9.Name = "ProfAddressFrom9"
        Me.ProfAddressFrom9.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom9.TabIndex = 226
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(18, 146)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 12)
        Me.Label58.TabIndex = 225
        Me.Label58.Text = "現住所"
        '
        'ProfAddressNow9
        '
        Me.ProfAddressNow9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow9.FormattingEnabled = True
        Me.ProfAddressNow9.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow9.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow9.Name = "ProfAddressNow9"
        Me.ProfAddressNow9.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow9.TabIndex = 224
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(263, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 12)
        Me.Label59.TabIndex = 223
        Me.Label59.Text = "歳"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(153, 120)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 12)
        Me.Label60.TabIndex = 222
        Me.Label60.Text = "～"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(18, 120)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 12)
        Me.Label61.TabIndex = 221
        Me.Label61.Text = "年齢"
        '
        'ProfSeibetsuO9
        '
        Me.ProfSeibetsuO9.AutoSize = True
        Me.ProfSeibetsuO9.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO9.Name = "ProfSeibetsuO9"
        Me.ProfSeibetsuO9.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO9.TabIndex = 220
        Me.ProfSeibetsuO9.TabStop = True
        Me.ProfSeibetsuO9.Text = "問わない"
        Me.ProfSeibetsuO9.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW9
        '
        Me.ProfSeibetsuW9.AutoSize = True
        Me.ProfSeibetsuW9.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW9.Name = "ProfSeibetsuW9"
        Me.ProfSeibetsuW9.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW9.TabIndex = 219
        Me.ProfSeibetsuW9.TabStop = True
        Me.ProfSeibetsuW9.Text = "女性"
        Me.ProfSeibetsuW9.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM9
        '
        Me.ProfSeibetsuM9.AutoSize = True
        Me.ProfSeibetsuM9.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM9.Name = "ProfSeibetsuM9"
        Me.ProfSeibetsuM9.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM9.TabIndex = 218
        Me.ProfSeibetsuM9.TabStop = True
        Me.ProfSeibetsuM9.Text = "男性"
        Me.ProfSeibetsuM9.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(18, 94)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 12)
        Me.Label62.TabIndex = 217
        Me.Label62.Text = "性別"
        '
        'ProfIsProfile9
        '
        Me.ProfIsProfile9.AutoSize = True
        Me.ProfIsProfile9.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile9.Name = "ProfIsProfile9"
        Me.ProfIsProfile9.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile9.TabIndex = 216
        Me.ProfIsProfile9.Text = "自己紹介を含める"
        Me.ProfIsProfile9.UseVisualStyleBackColor = True
        '
        'ProfKeyword9
        '
        Me.ProfKeyword9.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword9.Name = "ProfKeyword9"
        Me.ProfKeyword9.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword9.TabIndex = 214
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(18, 43)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 12)
        Me.Label63.TabIndex = 215
        Me.Label63.Text = "検索キーワード"
        '
        'SearchOldTo10
        '
        Me.SearchOldTo10.Location = New System.Drawing.Point(176, 117)
        Me.SearchOldTo10.Name = "SearchOldTo10"
        Me.SearchOldTo10.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldTo10.TabIndex = 229
        '
        'SearchOldFrom10
        '
        Me.SearchOldFrom10.Location = New System.Drawing.Point(65, 117)
        Me.SearchOldFrom10.Name = "SearchOldFrom10"
        Me.SearchOldFrom10.Size = New System.Drawing.Size(80, 19)
        Me.SearchOldFrom10.TabIndex = 228
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(18, 172)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 12)
        Me.Label64.TabIndex = 227
        Me.Label64.Text = "出身地"
        '
        'ProfAddressFrom10
        '
        Me.ProfAddressFrom10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressFrom10.FormattingEnabled = True
        Me.ProfAddressFrom10.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressFrom10.Location = New System.Drawing.Point(65, 169)
        Me.ProfAddressFrom10.Name = "ProfAddressFrom10"
        Me.ProfAddressFrom10.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressFrom10.TabIndex = 226
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(18, 146)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 12)
        Me.Label65.TabIndex = 225
        Me.Label65.Text = "現住所"
        '
        'ProfAddressNow10
        '
        Me.ProfAddressNow10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfAddressNow10.FormattingEnabled = True
        Me.ProfAddressNow10.Items.AddRange(New Object() {"問わない", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県", "海外"})
        Me.ProfAddressNow10.Location = New System.Drawing.Point(65, 143)
        Me.ProfAddressNow10.Name = "ProfAddressNow10"
        Me.ProfAddressNow10.Size = New System.Drawing.Size(113, 20)
        Me.ProfAddressNow10.TabIndex = 224
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(263, 120)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 12)
        Me.Label66.TabIndex = 223
        Me.Label66.Text = "歳"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(153, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 12)
        Me.Label67.TabIndex = 222
        Me.Label67.Text = "～"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(18, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 12)
        Me.Label68.TabIndex = 221
        Me.Label68.Text = "年齢"
        '
        'ProfSeibetsuO10
        '
        Me.ProfSeibetsuO10.AutoSize = True
        Me.ProfSeibetsuO10.Location = New System.Drawing.Point(159, 92)
        Me.ProfSeibetsuO10.Name = "ProfSeibetsuO10"
        Me.ProfSeibetsuO10.Size = New System.Drawing.Size(65, 16)
        Me.ProfSeibetsuO10.TabIndex = 220
        Me.ProfSeibetsuO10.TabStop = True
        Me.ProfSeibetsuO10.Text = "問わない"
        Me.ProfSeibetsuO10.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuW10
        '
        Me.ProfSeibetsuW10.AutoSize = True
        Me.ProfSeibetsuW10.Location = New System.Drawing.Point(106, 92)
        Me.ProfSeibetsuW10.Name = "ProfSeibetsuW10"
        Me.ProfSeibetsuW10.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuW10.TabIndex = 219
        Me.ProfSeibetsuW10.TabStop = True
        Me.ProfSeibetsuW10.Text = "女性"
        Me.ProfSeibetsuW10.UseVisualStyleBackColor = True
        '
        'ProfSeibetsuM10
        '
        Me.ProfSeibetsuM10.AutoSize = True
        Me.ProfSeibetsuM10.Location = New System.Drawing.Point(53, 92)
        Me.ProfSeibetsuM10.Name = "ProfSeibetsuM10"
        Me.ProfSeibetsuM10.Size = New System.Drawing.Size(47, 16)
        Me.ProfSeibetsuM10.TabIndex = 218
        Me.ProfSeibetsuM10.TabStop = True
        Me.ProfSeibetsuM10.Text = "男性"
        Me.ProfSeibetsuM10.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(18, 94)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 12)
        Me.Label69.TabIndex = 217
        Me.Label69.Text = "性別"
        '
        'ProfIsProfile10
        '
        Me.ProfIsProfile10.AutoSize = True
        Me.ProfIsProfile10.Location = New System.Drawing.Point(20, 65)
        Me.ProfIsProfile10.Name = "ProfIsProfile10"
        Me.ProfIsProfile10.Size = New System.Drawing.Size(112, 16)
        Me.ProfIsProfile10.TabIndex = 216
        Me.ProfIsProfile10.Text = "自己紹介を含める"
        Me.ProfIsProfile10.UseVisualStyleBackColor = True
        '
        'ProfKeyword10
        '
        Me.ProfKeyword10.Location = New System.Drawing.Point(101, 40)
        Me.ProfKeyword10.Name = "ProfKeyword10"
        Me.ProfKeyword10.Size = New System.Drawing.Size(190, 19)
        Me.ProfKeyword10.TabIndex = 214
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(18, 43)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(77, 12)
        Me.Label70.TabIndex = 215
        Me.Label70.Text = "検索キーワード"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(469, 297)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form4"
        Me.Text = "ユーザー取得検索条件設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
