Partial Public Class FrmDbfRowEdit
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.btn_save = New System.Windows.Forms.Button
		Me.btn_exit = New System.Windows.Forms.Button
		Me.Label12 = New System.Windows.Forms.Label
		Me.txt_DSW_ID = New Namvar.Ctrl.MyToolTipFormatText
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.txt_DSW_YY = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_MM = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_LISTNO = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_ID1 = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_FNAME = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_LNAME = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_DNAME = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_IDNO = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_IDPLC = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_IDATE = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_SEX = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_NAT = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_OCP = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_SDATE = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_EDATE = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_DD = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_ROOZ = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_MAZ = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_MAH = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_MASH = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_TOTL = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_BIME = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_PRATE = New Namvar.Ctrl.MyToolTipFormatText
		Me.txt_DSW_BDATE = New Namvar.Ctrl.MyToolTipFormatText
		Me.Label7 = New System.Windows.Forms.Label
		Me.TXT_PER_NATCOD = New Namvar.Ctrl.MyToolTipFormatText
		Me.Label10 = New System.Windows.Forms.Label
		Me.TXT_DSW_JOB = New Namvar.Ctrl.MyToolTipFormatText
		Me.Label11 = New System.Windows.Forms.Label
		Me.SUM_DSW_BIME = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_TOTL = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_MASH = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_MAH = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_MAZ = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_ROOZ = New Namvar.Ctrl.MyToolTipFormatText
		Me.SUM_DSW_DD = New Namvar.Ctrl.MyToolTipFormatText
		Me.lbl_DSW_YY = New System.Windows.Forms.Label
		Me.lbl_DSW_ID = New System.Windows.Forms.Label
		Me.lbl_DSW_MM = New System.Windows.Forms.Label
		Me.lbl_DSW_LISTNO = New System.Windows.Forms.Label
		Me.lbl_DSW_ID1 = New System.Windows.Forms.Label
		Me.lbl_DSW_FNAME = New System.Windows.Forms.Label
		Me.lbl_DSW_LNAME = New System.Windows.Forms.Label
		Me.lbl_DSW_DNAME = New System.Windows.Forms.Label
		Me.lbl_DSW_IDNO = New System.Windows.Forms.Label
		Me.lbl_DSW_IDPLC = New System.Windows.Forms.Label
		Me.lbl_DSW_IDATE = New System.Windows.Forms.Label
		Me.lbl_DSW_BDATE = New System.Windows.Forms.Label
		Me.lbl_DSW_SEX = New System.Windows.Forms.Label
		Me.lbl_DSW_NAT = New System.Windows.Forms.Label
		Me.lbl_DSW_OCP = New System.Windows.Forms.Label
		Me.lbl_DSW_SDATE = New System.Windows.Forms.Label
		Me.lbl_DSW_EDATE = New System.Windows.Forms.Label
		Me.Lbl_PER_NATCOD = New System.Windows.Forms.Label
		Me.Chk_NamyeshField = New Namvar.Ctrl.MyCheckBox
		Me.SuspendLayout()
		'
		'btn_save
		'
		Me.btn_save.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btn_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btn_save.Location = New System.Drawing.Point(16, 451)
		Me.btn_save.Name = "btn_save"
		Me.btn_save.Size = New System.Drawing.Size(76, 32)
		Me.btn_save.TabIndex = 27
		Me.btn_save.Text = "ذخیره"
		Me.btn_save.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
		Me.btn_save.UseCompatibleTextRendering = True
		'
		'btn_exit
		'
		Me.btn_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btn_exit.Location = New System.Drawing.Point(167, 451)
		Me.btn_exit.Name = "btn_exit"
		Me.btn_exit.Size = New System.Drawing.Size(76, 30)
		Me.btn_exit.TabIndex = 28
		Me.btn_exit.Text = "انصراف"
		Me.btn_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
		Me.btn_exit.UseCompatibleTextRendering = True
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(683, 16)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(69, 19)
		Me.Label12.TabIndex = 247
		Me.Label12.Text = "DSW_ID"
		'
		'txt_DSW_ID
		'
		Me.txt_DSW_ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_ID.ConDefKey = False
		Me.txt_DSW_ID.Dec_number = False
		Me.txt_DSW_ID.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_ID.EnterToTab = True
		Me.txt_DSW_ID.FarsiLanguage = True
		Me.txt_DSW_ID.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_ID.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_ID.FormatNumber = False
		Me.txt_DSW_ID.IsFromated = False
		Me.txt_DSW_ID.KeyStringDown = Nothing
		Me.txt_DSW_ID.LimitTONumber = False
		Me.txt_DSW_ID.Location = New System.Drawing.Point(561, 9)
		Me.txt_DSW_ID.MaxLength = 10
		Me.txt_DSW_ID.Name = "txt_DSW_ID"
		Me.txt_DSW_ID.NormalValue = 0.0R
		Me.txt_DSW_ID.ShowRial = False
		Me.txt_DSW_ID.ShowToolTip = False
		Me.txt_DSW_ID.Size = New System.Drawing.Size(115, 32)
		Me.txt_DSW_ID.SSS = False
		Me.txt_DSW_ID.TabIndex = 0
		Me.txt_DSW_ID.ThousandSeparator = False
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label14.Location = New System.Drawing.Point(683, 49)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(72, 19)
		Me.Label14.TabIndex = 249
		Me.Label14.Text = "DSW_YY"
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label15.Location = New System.Drawing.Point(683, 82)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(76, 19)
		Me.Label15.TabIndex = 250
		Me.Label15.Text = "DSW_MM"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label21.Location = New System.Drawing.Point(683, 115)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(108, 19)
		Me.Label21.TabIndex = 251
		Me.Label21.Text = "DSW_LISTNO"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label22.Location = New System.Drawing.Point(683, 148)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(78, 19)
		Me.Label22.TabIndex = 252
		Me.Label22.Text = "DSW_ID1"
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label29.Location = New System.Drawing.Point(683, 181)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(103, 19)
		Me.Label29.TabIndex = 253
		Me.Label29.Text = "DSW_FNAME"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label1.Location = New System.Drawing.Point(683, 214)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(103, 19)
		Me.Label1.TabIndex = 254
		Me.Label1.Text = "DSW_LNAME"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label2.Location = New System.Drawing.Point(683, 247)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(106, 19)
		Me.Label2.TabIndex = 255
		Me.Label2.Text = "DSW_DNAME"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label3.Location = New System.Drawing.Point(683, 280)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(92, 19)
		Me.Label3.TabIndex = 256
		Me.Label3.Text = "DSW_IDNO"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label4.Location = New System.Drawing.Point(683, 313)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(96, 19)
		Me.Label4.TabIndex = 257
		Me.Label4.Text = "DSW_IDPLC"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label5.Location = New System.Drawing.Point(683, 346)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(99, 19)
		Me.Label5.TabIndex = 258
		Me.Label5.Text = "DSW_IDATE"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label6.Location = New System.Drawing.Point(683, 412)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(79, 19)
		Me.Label6.TabIndex = 259
		Me.Label6.Text = "DSW_SEX"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label8.Location = New System.Drawing.Point(683, 443)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(84, 19)
		Me.Label8.TabIndex = 260
		Me.Label8.Text = "DSW_NAT"
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label30.Location = New System.Drawing.Point(318, 16)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(83, 19)
		Me.Label30.TabIndex = 261
		Me.Label30.Text = "DSW_OCP"
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label31.Location = New System.Drawing.Point(318, 49)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(102, 19)
		Me.Label31.TabIndex = 262
		Me.Label31.Text = "DSW_SDATE"
		'
		'Label32
		'
		Me.Label32.AutoSize = True
		Me.Label32.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label32.Location = New System.Drawing.Point(318, 82)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(102, 19)
		Me.Label32.TabIndex = 263
		Me.Label32.Text = "DSW_EDATE"
		'
		'Label33
		'
		Me.Label33.AutoSize = True
		Me.Label33.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label33.Location = New System.Drawing.Point(318, 148)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(95, 19)
		Me.Label33.TabIndex = 264
		Me.Label33.Text = "DSW_ROOZ"
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label34.Location = New System.Drawing.Point(318, 115)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(74, 19)
		Me.Label34.TabIndex = 265
		Me.Label34.Text = "DSW_DD"
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label35.Location = New System.Drawing.Point(318, 214)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(86, 19)
		Me.Label35.TabIndex = 266
		Me.Label35.Text = "DSW_MAH"
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label36.Location = New System.Drawing.Point(318, 247)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(95, 19)
		Me.Label36.TabIndex = 267
		Me.Label36.Text = "DSW_MASH"
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label37.Location = New System.Drawing.Point(318, 181)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(84, 19)
		Me.Label37.TabIndex = 268
		Me.Label37.Text = "DSW_MAZ"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label38.Location = New System.Drawing.Point(318, 280)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(92, 19)
		Me.Label38.TabIndex = 269
		Me.Label38.Text = "DSW_TOTL"
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label39.Location = New System.Drawing.Point(318, 313)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(88, 19)
		Me.Label39.TabIndex = 270
		Me.Label39.Text = "DSW_BIME"
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label40.Location = New System.Drawing.Point(318, 346)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(101, 19)
		Me.Label40.TabIndex = 271
		Me.Label40.Text = "DSW_PRATE"
		'
		'txt_DSW_YY
		'
		Me.txt_DSW_YY.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_YY.ConDefKey = False
		Me.txt_DSW_YY.Dec_number = False
		Me.txt_DSW_YY.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_YY.EnterToTab = True
		Me.txt_DSW_YY.FarsiLanguage = True
		Me.txt_DSW_YY.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_YY.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_YY.FormatNumber = True
		Me.txt_DSW_YY.IsFromated = True
		Me.txt_DSW_YY.KeyStringDown = Nothing
		Me.txt_DSW_YY.LimitTONumber = True
		Me.txt_DSW_YY.Location = New System.Drawing.Point(626, 42)
		Me.txt_DSW_YY.MaxLength = 2
		Me.txt_DSW_YY.Name = "txt_DSW_YY"
		Me.txt_DSW_YY.NormalValue = 0.0R
		Me.txt_DSW_YY.ShowRial = False
		Me.txt_DSW_YY.ShowToolTip = False
		Me.txt_DSW_YY.Size = New System.Drawing.Size(50, 32)
		Me.txt_DSW_YY.SSS = False
		Me.txt_DSW_YY.TabIndex = 1
		Me.txt_DSW_YY.ThousandSeparator = False
		'
		'txt_DSW_MM
		'
		Me.txt_DSW_MM.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_MM.ConDefKey = False
		Me.txt_DSW_MM.Dec_number = False
		Me.txt_DSW_MM.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_MM.EnterToTab = True
		Me.txt_DSW_MM.FarsiLanguage = True
		Me.txt_DSW_MM.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_MM.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_MM.FormatNumber = True
		Me.txt_DSW_MM.IsFromated = True
		Me.txt_DSW_MM.KeyStringDown = Nothing
		Me.txt_DSW_MM.LimitTONumber = True
		Me.txt_DSW_MM.Location = New System.Drawing.Point(626, 75)
		Me.txt_DSW_MM.MaxLength = 2
		Me.txt_DSW_MM.Name = "txt_DSW_MM"
		Me.txt_DSW_MM.NormalValue = 0.0R
		Me.txt_DSW_MM.ShowRial = False
		Me.txt_DSW_MM.ShowToolTip = False
		Me.txt_DSW_MM.Size = New System.Drawing.Size(50, 32)
		Me.txt_DSW_MM.SSS = False
		Me.txt_DSW_MM.TabIndex = 2
		Me.txt_DSW_MM.ThousandSeparator = False
		'
		'txt_DSW_LISTNO
		'
		Me.txt_DSW_LISTNO.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_LISTNO.ConDefKey = False
		Me.txt_DSW_LISTNO.Dec_number = False
		Me.txt_DSW_LISTNO.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_LISTNO.EnterToTab = True
		Me.txt_DSW_LISTNO.FarsiLanguage = True
		Me.txt_DSW_LISTNO.Font = New System.Drawing.Font("B Yekan", 12.0!)
		Me.txt_DSW_LISTNO.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_LISTNO.FormatNumber = True
		Me.txt_DSW_LISTNO.IsFromated = True
		Me.txt_DSW_LISTNO.KeyStringDown = Nothing
		Me.txt_DSW_LISTNO.LimitTONumber = False
		Me.txt_DSW_LISTNO.Location = New System.Drawing.Point(561, 108)
		Me.txt_DSW_LISTNO.MaxLength = 12
		Me.txt_DSW_LISTNO.Name = "txt_DSW_LISTNO"
		Me.txt_DSW_LISTNO.NormalValue = 0.0R
		Me.txt_DSW_LISTNO.ShowRial = False
		Me.txt_DSW_LISTNO.ShowToolTip = False
		Me.txt_DSW_LISTNO.Size = New System.Drawing.Size(115, 32)
		Me.txt_DSW_LISTNO.SSS = False
		Me.txt_DSW_LISTNO.TabIndex = 3
		Me.txt_DSW_LISTNO.ThousandSeparator = False
		'
		'txt_DSW_ID1
		'
		Me.txt_DSW_ID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_ID1.ConDefKey = False
		Me.txt_DSW_ID1.Dec_number = False
		Me.txt_DSW_ID1.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_ID1.EnterToTab = True
		Me.txt_DSW_ID1.FarsiLanguage = True
		Me.txt_DSW_ID1.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_ID1.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_ID1.FormatNumber = True
		Me.txt_DSW_ID1.IsFromated = True
		Me.txt_DSW_ID1.KeyStringDown = Nothing
		Me.txt_DSW_ID1.LimitTONumber = False
		Me.txt_DSW_ID1.Location = New System.Drawing.Point(561, 141)
		Me.txt_DSW_ID1.MaxLength = 8
		Me.txt_DSW_ID1.Name = "txt_DSW_ID1"
		Me.txt_DSW_ID1.NormalValue = 0.0R
		Me.txt_DSW_ID1.ShowRial = False
		Me.txt_DSW_ID1.ShowToolTip = False
		Me.txt_DSW_ID1.Size = New System.Drawing.Size(115, 32)
		Me.txt_DSW_ID1.SSS = False
		Me.txt_DSW_ID1.TabIndex = 4
		Me.txt_DSW_ID1.ThousandSeparator = False
		'
		'txt_DSW_FNAME
		'
		Me.txt_DSW_FNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_FNAME.ConDefKey = False
		Me.txt_DSW_FNAME.Dec_number = False
		Me.txt_DSW_FNAME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_FNAME.EnterToTab = True
		Me.txt_DSW_FNAME.FarsiLanguage = True
		Me.txt_DSW_FNAME.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_FNAME.FormatNumber = False
		Me.txt_DSW_FNAME.IsFromated = False
		Me.txt_DSW_FNAME.KeyStringDown = Nothing
		Me.txt_DSW_FNAME.LimitTONumber = False
		Me.txt_DSW_FNAME.Location = New System.Drawing.Point(511, 174)
		Me.txt_DSW_FNAME.MaxLength = 20
		Me.txt_DSW_FNAME.Name = "txt_DSW_FNAME"
		Me.txt_DSW_FNAME.NormalValue = 0.0R
		Me.txt_DSW_FNAME.ShowRial = False
		Me.txt_DSW_FNAME.ShowToolTip = False
		Me.txt_DSW_FNAME.Size = New System.Drawing.Size(165, 33)
		Me.txt_DSW_FNAME.SSS = False
		Me.txt_DSW_FNAME.TabIndex = 5
		Me.txt_DSW_FNAME.ThousandSeparator = False
		'
		'txt_DSW_LNAME
		'
		Me.txt_DSW_LNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_LNAME.ConDefKey = False
		Me.txt_DSW_LNAME.Dec_number = False
		Me.txt_DSW_LNAME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_LNAME.EnterToTab = True
		Me.txt_DSW_LNAME.FarsiLanguage = True
		Me.txt_DSW_LNAME.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_LNAME.FormatNumber = False
		Me.txt_DSW_LNAME.IsFromated = False
		Me.txt_DSW_LNAME.KeyStringDown = Nothing
		Me.txt_DSW_LNAME.LimitTONumber = False
		Me.txt_DSW_LNAME.Location = New System.Drawing.Point(469, 207)
		Me.txt_DSW_LNAME.MaxLength = 25
		Me.txt_DSW_LNAME.Name = "txt_DSW_LNAME"
		Me.txt_DSW_LNAME.NormalValue = 0.0R
		Me.txt_DSW_LNAME.ShowRial = True
		Me.txt_DSW_LNAME.ShowToolTip = False
		Me.txt_DSW_LNAME.Size = New System.Drawing.Size(207, 33)
		Me.txt_DSW_LNAME.SSS = False
		Me.txt_DSW_LNAME.TabIndex = 6
		Me.txt_DSW_LNAME.ThousandSeparator = False
		'
		'txt_DSW_DNAME
		'
		Me.txt_DSW_DNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_DNAME.ConDefKey = False
		Me.txt_DSW_DNAME.Dec_number = False
		Me.txt_DSW_DNAME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_DNAME.EnterToTab = True
		Me.txt_DSW_DNAME.FarsiLanguage = True
		Me.txt_DSW_DNAME.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_DNAME.FormatNumber = False
		Me.txt_DSW_DNAME.IsFromated = False
		Me.txt_DSW_DNAME.KeyStringDown = Nothing
		Me.txt_DSW_DNAME.LimitTONumber = False
		Me.txt_DSW_DNAME.Location = New System.Drawing.Point(511, 240)
		Me.txt_DSW_DNAME.MaxLength = 20
		Me.txt_DSW_DNAME.Name = "txt_DSW_DNAME"
		Me.txt_DSW_DNAME.NormalValue = 0.0R
		Me.txt_DSW_DNAME.ShowRial = False
		Me.txt_DSW_DNAME.ShowToolTip = False
		Me.txt_DSW_DNAME.Size = New System.Drawing.Size(165, 33)
		Me.txt_DSW_DNAME.SSS = False
		Me.txt_DSW_DNAME.TabIndex = 7
		Me.txt_DSW_DNAME.ThousandSeparator = False
		'
		'txt_DSW_IDNO
		'
		Me.txt_DSW_IDNO.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_IDNO.ConDefKey = False
		Me.txt_DSW_IDNO.Dec_number = False
		Me.txt_DSW_IDNO.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_IDNO.EnterToTab = True
		Me.txt_DSW_IDNO.FarsiLanguage = True
		Me.txt_DSW_IDNO.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_IDNO.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_IDNO.FormatNumber = False
		Me.txt_DSW_IDNO.IsFromated = False
		Me.txt_DSW_IDNO.KeyStringDown = Nothing
		Me.txt_DSW_IDNO.LimitTONumber = False
		Me.txt_DSW_IDNO.Location = New System.Drawing.Point(547, 273)
		Me.txt_DSW_IDNO.MaxLength = 15
		Me.txt_DSW_IDNO.Name = "txt_DSW_IDNO"
		Me.txt_DSW_IDNO.NormalValue = 0.0R
		Me.txt_DSW_IDNO.ShowRial = False
		Me.txt_DSW_IDNO.ShowToolTip = False
		Me.txt_DSW_IDNO.Size = New System.Drawing.Size(129, 32)
		Me.txt_DSW_IDNO.SSS = False
		Me.txt_DSW_IDNO.TabIndex = 8
		Me.txt_DSW_IDNO.ThousandSeparator = False
		'
		'txt_DSW_IDPLC
		'
		Me.txt_DSW_IDPLC.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_IDPLC.ConDefKey = False
		Me.txt_DSW_IDPLC.Dec_number = False
		Me.txt_DSW_IDPLC.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_IDPLC.EnterToTab = True
		Me.txt_DSW_IDPLC.FarsiLanguage = True
		Me.txt_DSW_IDPLC.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_IDPLC.FormatNumber = False
		Me.txt_DSW_IDPLC.IsFromated = False
		Me.txt_DSW_IDPLC.KeyStringDown = Nothing
		Me.txt_DSW_IDPLC.LimitTONumber = False
		Me.txt_DSW_IDPLC.Location = New System.Drawing.Point(469, 306)
		Me.txt_DSW_IDPLC.MaxLength = 30
		Me.txt_DSW_IDPLC.Name = "txt_DSW_IDPLC"
		Me.txt_DSW_IDPLC.NormalValue = 0.0R
		Me.txt_DSW_IDPLC.ShowRial = True
		Me.txt_DSW_IDPLC.ShowToolTip = False
		Me.txt_DSW_IDPLC.Size = New System.Drawing.Size(207, 33)
		Me.txt_DSW_IDPLC.SSS = False
		Me.txt_DSW_IDPLC.TabIndex = 9
		Me.txt_DSW_IDPLC.ThousandSeparator = False
		'
		'txt_DSW_IDATE
		'
		Me.txt_DSW_IDATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_IDATE.ConDefKey = False
		Me.txt_DSW_IDATE.Dec_number = False
		Me.txt_DSW_IDATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_IDATE.EnterToTab = True
		Me.txt_DSW_IDATE.FarsiLanguage = True
		Me.txt_DSW_IDATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_IDATE.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_IDATE.FormatNumber = False
		Me.txt_DSW_IDATE.IsFromated = False
		Me.txt_DSW_IDATE.KeyStringDown = Nothing
		Me.txt_DSW_IDATE.LimitTONumber = False
		Me.txt_DSW_IDATE.Location = New System.Drawing.Point(567, 339)
		Me.txt_DSW_IDATE.MaxLength = 8
		Me.txt_DSW_IDATE.Name = "txt_DSW_IDATE"
		Me.txt_DSW_IDATE.NormalValue = 0.0R
		Me.txt_DSW_IDATE.ShowRial = False
		Me.txt_DSW_IDATE.ShowToolTip = False
		Me.txt_DSW_IDATE.Size = New System.Drawing.Size(110, 32)
		Me.txt_DSW_IDATE.SSS = False
		Me.txt_DSW_IDATE.TabIndex = 10
		Me.txt_DSW_IDATE.ThousandSeparator = False
		'
		'txt_DSW_SEX
		'
		Me.txt_DSW_SEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_SEX.ConDefKey = False
		Me.txt_DSW_SEX.Dec_number = False
		Me.txt_DSW_SEX.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_SEX.EnterToTab = True
		Me.txt_DSW_SEX.FarsiLanguage = True
		Me.txt_DSW_SEX.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_SEX.FormatNumber = False
		Me.txt_DSW_SEX.IsFromated = False
		Me.txt_DSW_SEX.KeyStringDown = Nothing
		Me.txt_DSW_SEX.LimitTONumber = False
		Me.txt_DSW_SEX.Location = New System.Drawing.Point(613, 405)
		Me.txt_DSW_SEX.MaxLength = 3
		Me.txt_DSW_SEX.Name = "txt_DSW_SEX"
		Me.txt_DSW_SEX.NormalValue = 0.0R
		Me.txt_DSW_SEX.ShowRial = False
		Me.txt_DSW_SEX.ShowToolTip = False
		Me.txt_DSW_SEX.Size = New System.Drawing.Size(63, 33)
		Me.txt_DSW_SEX.SSS = False
		Me.txt_DSW_SEX.TabIndex = 12
		Me.txt_DSW_SEX.ThousandSeparator = False
		'
		'txt_DSW_NAT
		'
		Me.txt_DSW_NAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_NAT.ConDefKey = False
		Me.txt_DSW_NAT.Dec_number = False
		Me.txt_DSW_NAT.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_NAT.EnterToTab = True
		Me.txt_DSW_NAT.FarsiLanguage = True
		Me.txt_DSW_NAT.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_NAT.FormatNumber = False
		Me.txt_DSW_NAT.IsFromated = False
		Me.txt_DSW_NAT.KeyStringDown = Nothing
		Me.txt_DSW_NAT.LimitTONumber = False
		Me.txt_DSW_NAT.Location = New System.Drawing.Point(561, 439)
		Me.txt_DSW_NAT.MaxLength = 10
		Me.txt_DSW_NAT.Name = "txt_DSW_NAT"
		Me.txt_DSW_NAT.NormalValue = 0.0R
		Me.txt_DSW_NAT.ShowRial = False
		Me.txt_DSW_NAT.ShowToolTip = False
		Me.txt_DSW_NAT.Size = New System.Drawing.Size(115, 33)
		Me.txt_DSW_NAT.SSS = False
		Me.txt_DSW_NAT.TabIndex = 13
		Me.txt_DSW_NAT.ThousandSeparator = False
		'
		'txt_DSW_OCP
		'
		Me.txt_DSW_OCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_OCP.ConDefKey = False
		Me.txt_DSW_OCP.Dec_number = False
		Me.txt_DSW_OCP.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_OCP.EnterToTab = True
		Me.txt_DSW_OCP.FarsiLanguage = True
		Me.txt_DSW_OCP.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_OCP.FormatNumber = False
		Me.txt_DSW_OCP.IsFromated = False
		Me.txt_DSW_OCP.KeyStringDown = Nothing
		Me.txt_DSW_OCP.LimitTONumber = False
		Me.txt_DSW_OCP.Location = New System.Drawing.Point(73, 9)
		Me.txt_DSW_OCP.MaxLength = 50
		Me.txt_DSW_OCP.Name = "txt_DSW_OCP"
		Me.txt_DSW_OCP.NormalValue = 0.0R
		Me.txt_DSW_OCP.ShowRial = False
		Me.txt_DSW_OCP.ShowToolTip = False
		Me.txt_DSW_OCP.Size = New System.Drawing.Size(245, 33)
		Me.txt_DSW_OCP.SSS = False
		Me.txt_DSW_OCP.TabIndex = 14
		Me.txt_DSW_OCP.ThousandSeparator = False
		'
		'txt_DSW_SDATE
		'
		Me.txt_DSW_SDATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_SDATE.ConDefKey = False
		Me.txt_DSW_SDATE.Dec_number = False
		Me.txt_DSW_SDATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_SDATE.EnterToTab = True
		Me.txt_DSW_SDATE.FarsiLanguage = True
		Me.txt_DSW_SDATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_SDATE.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_SDATE.FormatNumber = False
		Me.txt_DSW_SDATE.IsFromated = False
		Me.txt_DSW_SDATE.KeyStringDown = Nothing
		Me.txt_DSW_SDATE.LimitTONumber = False
		Me.txt_DSW_SDATE.Location = New System.Drawing.Point(208, 42)
		Me.txt_DSW_SDATE.MaxLength = 8
		Me.txt_DSW_SDATE.Name = "txt_DSW_SDATE"
		Me.txt_DSW_SDATE.NormalValue = 0.0R
		Me.txt_DSW_SDATE.ShowRial = False
		Me.txt_DSW_SDATE.ShowToolTip = False
		Me.txt_DSW_SDATE.Size = New System.Drawing.Size(110, 32)
		Me.txt_DSW_SDATE.SSS = False
		Me.txt_DSW_SDATE.TabIndex = 15
		Me.txt_DSW_SDATE.ThousandSeparator = False
		'
		'txt_DSW_EDATE
		'
		Me.txt_DSW_EDATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_EDATE.ConDefKey = False
		Me.txt_DSW_EDATE.Dec_number = False
		Me.txt_DSW_EDATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_EDATE.EnterToTab = True
		Me.txt_DSW_EDATE.FarsiLanguage = True
		Me.txt_DSW_EDATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_EDATE.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_EDATE.FormatNumber = False
		Me.txt_DSW_EDATE.IsFromated = False
		Me.txt_DSW_EDATE.KeyStringDown = Nothing
		Me.txt_DSW_EDATE.LimitTONumber = False
		Me.txt_DSW_EDATE.Location = New System.Drawing.Point(208, 75)
		Me.txt_DSW_EDATE.MaxLength = 8
		Me.txt_DSW_EDATE.Name = "txt_DSW_EDATE"
		Me.txt_DSW_EDATE.NormalValue = 0.0R
		Me.txt_DSW_EDATE.ShowRial = False
		Me.txt_DSW_EDATE.ShowToolTip = False
		Me.txt_DSW_EDATE.Size = New System.Drawing.Size(110, 32)
		Me.txt_DSW_EDATE.SSS = False
		Me.txt_DSW_EDATE.TabIndex = 16
		Me.txt_DSW_EDATE.ThousandSeparator = False
		'
		'txt_DSW_DD
		'
		Me.txt_DSW_DD.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_DD.ConDefKey = False
		Me.txt_DSW_DD.Dec_number = False
		Me.txt_DSW_DD.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_DD.EnterToTab = True
		Me.txt_DSW_DD.FarsiLanguage = True
		Me.txt_DSW_DD.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_DD.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_DD.FormatNumber = True
		Me.txt_DSW_DD.IsFromated = True
		Me.txt_DSW_DD.KeyStringDown = Nothing
		Me.txt_DSW_DD.LimitTONumber = True
		Me.txt_DSW_DD.Location = New System.Drawing.Point(251, 108)
		Me.txt_DSW_DD.MaxLength = 2
		Me.txt_DSW_DD.Name = "txt_DSW_DD"
		Me.txt_DSW_DD.NormalValue = 0.0R
		Me.txt_DSW_DD.ShowRial = True
		Me.txt_DSW_DD.ShowToolTip = False
		Me.txt_DSW_DD.Size = New System.Drawing.Size(67, 32)
		Me.txt_DSW_DD.SSS = False
		Me.txt_DSW_DD.TabIndex = 17
		Me.txt_DSW_DD.ThousandSeparator = False
		'
		'txt_DSW_ROOZ
		'
		Me.txt_DSW_ROOZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_ROOZ.ConDefKey = False
		Me.txt_DSW_ROOZ.Dec_number = False
		Me.txt_DSW_ROOZ.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_ROOZ.EnterToTab = True
		Me.txt_DSW_ROOZ.FarsiLanguage = True
		Me.txt_DSW_ROOZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_ROOZ.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_ROOZ.FormatNumber = True
		Me.txt_DSW_ROOZ.IsFromated = True
		Me.txt_DSW_ROOZ.KeyStringDown = Nothing
		Me.txt_DSW_ROOZ.LimitTONumber = True
		Me.txt_DSW_ROOZ.Location = New System.Drawing.Point(191, 141)
		Me.txt_DSW_ROOZ.MaxLength = 12
		Me.txt_DSW_ROOZ.Name = "txt_DSW_ROOZ"
		Me.txt_DSW_ROOZ.NormalValue = 1234.0R
		Me.txt_DSW_ROOZ.ShowRial = False
		Me.txt_DSW_ROOZ.ShowToolTip = False
		Me.txt_DSW_ROOZ.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_ROOZ.SSS = True
		Me.txt_DSW_ROOZ.TabIndex = 18
		Me.txt_DSW_ROOZ.Text = "1,234"
		Me.txt_DSW_ROOZ.ThousandSeparator = True
		'
		'txt_DSW_MAZ
		'
		Me.txt_DSW_MAZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_MAZ.ConDefKey = False
		Me.txt_DSW_MAZ.Dec_number = False
		Me.txt_DSW_MAZ.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_MAZ.EnterToTab = True
		Me.txt_DSW_MAZ.FarsiLanguage = True
		Me.txt_DSW_MAZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_MAZ.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_MAZ.FormatNumber = True
		Me.txt_DSW_MAZ.IsFromated = True
		Me.txt_DSW_MAZ.KeyStringDown = Nothing
		Me.txt_DSW_MAZ.LimitTONumber = True
		Me.txt_DSW_MAZ.Location = New System.Drawing.Point(191, 174)
		Me.txt_DSW_MAZ.MaxLength = 12
		Me.txt_DSW_MAZ.Name = "txt_DSW_MAZ"
		Me.txt_DSW_MAZ.NormalValue = 1234.0R
		Me.txt_DSW_MAZ.ShowRial = False
		Me.txt_DSW_MAZ.ShowToolTip = False
		Me.txt_DSW_MAZ.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_MAZ.SSS = True
		Me.txt_DSW_MAZ.TabIndex = 19
		Me.txt_DSW_MAZ.Text = "1,234"
		Me.txt_DSW_MAZ.ThousandSeparator = True
		'
		'txt_DSW_MAH
		'
		Me.txt_DSW_MAH.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_MAH.ConDefKey = False
		Me.txt_DSW_MAH.Dec_number = False
		Me.txt_DSW_MAH.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_MAH.EnterToTab = True
		Me.txt_DSW_MAH.FarsiLanguage = True
		Me.txt_DSW_MAH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_MAH.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_MAH.FormatNumber = True
		Me.txt_DSW_MAH.IsFromated = True
		Me.txt_DSW_MAH.KeyStringDown = Nothing
		Me.txt_DSW_MAH.LimitTONumber = True
		Me.txt_DSW_MAH.Location = New System.Drawing.Point(191, 207)
		Me.txt_DSW_MAH.MaxLength = 12
		Me.txt_DSW_MAH.Name = "txt_DSW_MAH"
		Me.txt_DSW_MAH.NormalValue = 1234.0R
		Me.txt_DSW_MAH.ShowRial = False
		Me.txt_DSW_MAH.ShowToolTip = False
		Me.txt_DSW_MAH.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_MAH.SSS = True
		Me.txt_DSW_MAH.TabIndex = 20
		Me.txt_DSW_MAH.Text = "1,234"
		Me.txt_DSW_MAH.ThousandSeparator = True
		'
		'txt_DSW_MASH
		'
		Me.txt_DSW_MASH.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_MASH.ConDefKey = False
		Me.txt_DSW_MASH.Dec_number = False
		Me.txt_DSW_MASH.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_MASH.EnterToTab = True
		Me.txt_DSW_MASH.FarsiLanguage = True
		Me.txt_DSW_MASH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_MASH.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_MASH.FormatNumber = True
		Me.txt_DSW_MASH.IsFromated = True
		Me.txt_DSW_MASH.KeyStringDown = Nothing
		Me.txt_DSW_MASH.LimitTONumber = True
		Me.txt_DSW_MASH.Location = New System.Drawing.Point(191, 240)
		Me.txt_DSW_MASH.MaxLength = 12
		Me.txt_DSW_MASH.Name = "txt_DSW_MASH"
		Me.txt_DSW_MASH.NormalValue = 1234.0R
		Me.txt_DSW_MASH.ShowRial = False
		Me.txt_DSW_MASH.ShowToolTip = False
		Me.txt_DSW_MASH.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_MASH.SSS = True
		Me.txt_DSW_MASH.TabIndex = 21
		Me.txt_DSW_MASH.Text = "1,234"
		Me.txt_DSW_MASH.ThousandSeparator = True
		'
		'txt_DSW_TOTL
		'
		Me.txt_DSW_TOTL.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_TOTL.ConDefKey = False
		Me.txt_DSW_TOTL.Dec_number = False
		Me.txt_DSW_TOTL.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_TOTL.EnterToTab = True
		Me.txt_DSW_TOTL.FarsiLanguage = True
		Me.txt_DSW_TOTL.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_TOTL.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_TOTL.FormatNumber = True
		Me.txt_DSW_TOTL.IsFromated = True
		Me.txt_DSW_TOTL.KeyStringDown = Nothing
		Me.txt_DSW_TOTL.LimitTONumber = True
		Me.txt_DSW_TOTL.Location = New System.Drawing.Point(191, 273)
		Me.txt_DSW_TOTL.MaxLength = 12
		Me.txt_DSW_TOTL.Name = "txt_DSW_TOTL"
		Me.txt_DSW_TOTL.NormalValue = 1234.0R
		Me.txt_DSW_TOTL.ShowRial = False
		Me.txt_DSW_TOTL.ShowToolTip = False
		Me.txt_DSW_TOTL.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_TOTL.SSS = True
		Me.txt_DSW_TOTL.TabIndex = 22
		Me.txt_DSW_TOTL.Text = "1,234"
		Me.txt_DSW_TOTL.ThousandSeparator = True
		'
		'txt_DSW_BIME
		'
		Me.txt_DSW_BIME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_BIME.ConDefKey = False
		Me.txt_DSW_BIME.Dec_number = False
		Me.txt_DSW_BIME.decimailValue = New Decimal(New Integer() {1234, 0, 0, 0})
		Me.txt_DSW_BIME.EnterToTab = True
		Me.txt_DSW_BIME.FarsiLanguage = True
		Me.txt_DSW_BIME.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_BIME.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_BIME.FormatNumber = True
		Me.txt_DSW_BIME.IsFromated = True
		Me.txt_DSW_BIME.KeyStringDown = Nothing
		Me.txt_DSW_BIME.LimitTONumber = True
		Me.txt_DSW_BIME.Location = New System.Drawing.Point(191, 306)
		Me.txt_DSW_BIME.MaxLength = 12
		Me.txt_DSW_BIME.Name = "txt_DSW_BIME"
		Me.txt_DSW_BIME.NormalValue = 1234.0R
		Me.txt_DSW_BIME.ShowRial = False
		Me.txt_DSW_BIME.ShowToolTip = False
		Me.txt_DSW_BIME.Size = New System.Drawing.Size(127, 32)
		Me.txt_DSW_BIME.SSS = True
		Me.txt_DSW_BIME.TabIndex = 23
		Me.txt_DSW_BIME.Text = "1,234"
		Me.txt_DSW_BIME.ThousandSeparator = True
		'
		'txt_DSW_PRATE
		'
		Me.txt_DSW_PRATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_PRATE.ConDefKey = False
		Me.txt_DSW_PRATE.Dec_number = False
		Me.txt_DSW_PRATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_PRATE.EnterToTab = True
		Me.txt_DSW_PRATE.FarsiLanguage = True
		Me.txt_DSW_PRATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_PRATE.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_PRATE.FormatNumber = True
		Me.txt_DSW_PRATE.IsFromated = True
		Me.txt_DSW_PRATE.KeyStringDown = Nothing
		Me.txt_DSW_PRATE.LimitTONumber = True
		Me.txt_DSW_PRATE.Location = New System.Drawing.Point(266, 339)
		Me.txt_DSW_PRATE.MaxLength = 2
		Me.txt_DSW_PRATE.Name = "txt_DSW_PRATE"
		Me.txt_DSW_PRATE.NormalValue = 0.0R
		Me.txt_DSW_PRATE.ShowRial = False
		Me.txt_DSW_PRATE.ShowToolTip = False
		Me.txt_DSW_PRATE.Size = New System.Drawing.Size(52, 32)
		Me.txt_DSW_PRATE.SSS = False
		Me.txt_DSW_PRATE.TabIndex = 24
		Me.txt_DSW_PRATE.ThousandSeparator = False
		'
		'txt_DSW_BDATE
		'
		Me.txt_DSW_BDATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.txt_DSW_BDATE.ConDefKey = False
		Me.txt_DSW_BDATE.Dec_number = False
		Me.txt_DSW_BDATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txt_DSW_BDATE.EnterToTab = True
		Me.txt_DSW_BDATE.FarsiLanguage = True
		Me.txt_DSW_BDATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.txt_DSW_BDATE.ForeColor = System.Drawing.Color.Navy
		Me.txt_DSW_BDATE.FormatNumber = False
		Me.txt_DSW_BDATE.IsFromated = False
		Me.txt_DSW_BDATE.KeyStringDown = Nothing
		Me.txt_DSW_BDATE.LimitTONumber = False
		Me.txt_DSW_BDATE.Location = New System.Drawing.Point(567, 372)
		Me.txt_DSW_BDATE.MaxLength = 8
		Me.txt_DSW_BDATE.Name = "txt_DSW_BDATE"
		Me.txt_DSW_BDATE.NormalValue = 0.0R
		Me.txt_DSW_BDATE.ShowRial = False
		Me.txt_DSW_BDATE.ShowToolTip = False
		Me.txt_DSW_BDATE.Size = New System.Drawing.Size(110, 32)
		Me.txt_DSW_BDATE.SSS = False
		Me.txt_DSW_BDATE.TabIndex = 11
		Me.txt_DSW_BDATE.ThousandSeparator = False
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label7.Location = New System.Drawing.Point(683, 379)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(102, 19)
		Me.Label7.TabIndex = 295
		Me.Label7.Text = "DSW_BDATE"
		'
		'TXT_PER_NATCOD
		'
		Me.TXT_PER_NATCOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.TXT_PER_NATCOD.ConDefKey = False
		Me.TXT_PER_NATCOD.Dec_number = False
		Me.TXT_PER_NATCOD.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TXT_PER_NATCOD.EnterToTab = True
		Me.TXT_PER_NATCOD.FarsiLanguage = True
		Me.TXT_PER_NATCOD.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.TXT_PER_NATCOD.ForeColor = System.Drawing.Color.Navy
		Me.TXT_PER_NATCOD.FormatNumber = True
		Me.TXT_PER_NATCOD.IsFromated = True
		Me.TXT_PER_NATCOD.KeyStringDown = Nothing
		Me.TXT_PER_NATCOD.LimitTONumber = True
		Me.TXT_PER_NATCOD.Location = New System.Drawing.Point(173, 405)
		Me.TXT_PER_NATCOD.MaxLength = 10
		Me.TXT_PER_NATCOD.Name = "TXT_PER_NATCOD"
		Me.TXT_PER_NATCOD.NormalValue = 0.0R
		Me.TXT_PER_NATCOD.ShowRial = False
		Me.TXT_PER_NATCOD.ShowToolTip = False
		Me.TXT_PER_NATCOD.Size = New System.Drawing.Size(145, 32)
		Me.TXT_PER_NATCOD.SSS = False
		Me.TXT_PER_NATCOD.TabIndex = 26
		Me.TXT_PER_NATCOD.ThousandSeparator = False
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label10.Location = New System.Drawing.Point(318, 412)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(111, 19)
		Me.Label10.TabIndex = 297
		Me.Label10.Text = "PER_NATCOD"
		'
		'TXT_DSW_JOB
		'
		Me.TXT_DSW_JOB.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
		Me.TXT_DSW_JOB.ConDefKey = False
		Me.TXT_DSW_JOB.Dec_number = False
		Me.TXT_DSW_JOB.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TXT_DSW_JOB.EnterToTab = True
		Me.TXT_DSW_JOB.FarsiLanguage = True
		Me.TXT_DSW_JOB.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.TXT_DSW_JOB.ForeColor = System.Drawing.Color.Navy
		Me.TXT_DSW_JOB.FormatNumber = True
		Me.TXT_DSW_JOB.IsFromated = True
		Me.TXT_DSW_JOB.KeyStringDown = Nothing
		Me.TXT_DSW_JOB.LimitTONumber = True
		Me.TXT_DSW_JOB.Location = New System.Drawing.Point(231, 372)
		Me.TXT_DSW_JOB.MaxLength = 6
		Me.TXT_DSW_JOB.Name = "TXT_DSW_JOB"
		Me.TXT_DSW_JOB.NormalValue = 0.0R
		Me.TXT_DSW_JOB.ShowRial = False
		Me.TXT_DSW_JOB.ShowToolTip = False
		Me.TXT_DSW_JOB.Size = New System.Drawing.Size(87, 32)
		Me.TXT_DSW_JOB.SSS = False
		Me.TXT_DSW_JOB.TabIndex = 25
		Me.TXT_DSW_JOB.ThousandSeparator = False
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Label11.Location = New System.Drawing.Point(318, 379)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(80, 19)
		Me.Label11.TabIndex = 299
		Me.Label11.Text = "DSW_JOB"
		'
		'SUM_DSW_BIME
		'
		Me.SUM_DSW_BIME.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_BIME.ConDefKey = False
		Me.SUM_DSW_BIME.Dec_number = False
		Me.SUM_DSW_BIME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_BIME.EnterToTab = True
		Me.SUM_DSW_BIME.FarsiLanguage = True
		Me.SUM_DSW_BIME.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_BIME.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_BIME.FormatNumber = True
		Me.SUM_DSW_BIME.IsFromated = True
		Me.SUM_DSW_BIME.KeyStringDown = Nothing
		Me.SUM_DSW_BIME.LimitTONumber = True
		Me.SUM_DSW_BIME.Location = New System.Drawing.Point(6, 306)
		Me.SUM_DSW_BIME.MaxLength = 12
		Me.SUM_DSW_BIME.Name = "SUM_DSW_BIME"
		Me.SUM_DSW_BIME.NormalValue = 0.0R
		Me.SUM_DSW_BIME.ReadOnly = True
		Me.SUM_DSW_BIME.ShowRial = True
		Me.SUM_DSW_BIME.ShowToolTip = True
		Me.SUM_DSW_BIME.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_BIME.SSS = True
		Me.SUM_DSW_BIME.TabIndex = 300
		Me.SUM_DSW_BIME.ThousandSeparator = False
		Me.SUM_DSW_BIME.Visible = False
		'
		'SUM_DSW_TOTL
		'
		Me.SUM_DSW_TOTL.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_TOTL.ConDefKey = False
		Me.SUM_DSW_TOTL.Dec_number = False
		Me.SUM_DSW_TOTL.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_TOTL.EnterToTab = True
		Me.SUM_DSW_TOTL.FarsiLanguage = True
		Me.SUM_DSW_TOTL.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_TOTL.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_TOTL.FormatNumber = True
		Me.SUM_DSW_TOTL.IsFromated = True
		Me.SUM_DSW_TOTL.KeyStringDown = Nothing
		Me.SUM_DSW_TOTL.LimitTONumber = True
		Me.SUM_DSW_TOTL.Location = New System.Drawing.Point(6, 273)
		Me.SUM_DSW_TOTL.MaxLength = 12
		Me.SUM_DSW_TOTL.Name = "SUM_DSW_TOTL"
		Me.SUM_DSW_TOTL.NormalValue = 0.0R
		Me.SUM_DSW_TOTL.ReadOnly = True
		Me.SUM_DSW_TOTL.ShowRial = True
		Me.SUM_DSW_TOTL.ShowToolTip = True
		Me.SUM_DSW_TOTL.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_TOTL.SSS = True
		Me.SUM_DSW_TOTL.TabIndex = 301
		Me.SUM_DSW_TOTL.ThousandSeparator = False
		Me.SUM_DSW_TOTL.Visible = False
		'
		'SUM_DSW_MASH
		'
		Me.SUM_DSW_MASH.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_MASH.ConDefKey = False
		Me.SUM_DSW_MASH.Dec_number = False
		Me.SUM_DSW_MASH.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_MASH.EnterToTab = True
		Me.SUM_DSW_MASH.FarsiLanguage = True
		Me.SUM_DSW_MASH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_MASH.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_MASH.FormatNumber = True
		Me.SUM_DSW_MASH.IsFromated = True
		Me.SUM_DSW_MASH.KeyStringDown = Nothing
		Me.SUM_DSW_MASH.LimitTONumber = True
		Me.SUM_DSW_MASH.Location = New System.Drawing.Point(6, 240)
		Me.SUM_DSW_MASH.MaxLength = 12
		Me.SUM_DSW_MASH.Name = "SUM_DSW_MASH"
		Me.SUM_DSW_MASH.NormalValue = 0.0R
		Me.SUM_DSW_MASH.ReadOnly = True
		Me.SUM_DSW_MASH.ShowRial = True
		Me.SUM_DSW_MASH.ShowToolTip = True
		Me.SUM_DSW_MASH.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_MASH.SSS = True
		Me.SUM_DSW_MASH.TabIndex = 302
		Me.SUM_DSW_MASH.ThousandSeparator = False
		Me.SUM_DSW_MASH.Visible = False
		'
		'SUM_DSW_MAH
		'
		Me.SUM_DSW_MAH.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_MAH.ConDefKey = False
		Me.SUM_DSW_MAH.Dec_number = False
		Me.SUM_DSW_MAH.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_MAH.EnterToTab = True
		Me.SUM_DSW_MAH.FarsiLanguage = True
		Me.SUM_DSW_MAH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_MAH.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_MAH.FormatNumber = True
		Me.SUM_DSW_MAH.IsFromated = True
		Me.SUM_DSW_MAH.KeyStringDown = Nothing
		Me.SUM_DSW_MAH.LimitTONumber = True
		Me.SUM_DSW_MAH.Location = New System.Drawing.Point(6, 207)
		Me.SUM_DSW_MAH.MaxLength = 12
		Me.SUM_DSW_MAH.Name = "SUM_DSW_MAH"
		Me.SUM_DSW_MAH.NormalValue = 0.0R
		Me.SUM_DSW_MAH.ReadOnly = True
		Me.SUM_DSW_MAH.ShowRial = True
		Me.SUM_DSW_MAH.ShowToolTip = True
		Me.SUM_DSW_MAH.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_MAH.SSS = True
		Me.SUM_DSW_MAH.TabIndex = 303
		Me.SUM_DSW_MAH.ThousandSeparator = False
		Me.SUM_DSW_MAH.Visible = False
		'
		'SUM_DSW_MAZ
		'
		Me.SUM_DSW_MAZ.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_MAZ.ConDefKey = False
		Me.SUM_DSW_MAZ.Dec_number = False
		Me.SUM_DSW_MAZ.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_MAZ.EnterToTab = True
		Me.SUM_DSW_MAZ.FarsiLanguage = True
		Me.SUM_DSW_MAZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_MAZ.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_MAZ.FormatNumber = True
		Me.SUM_DSW_MAZ.IsFromated = True
		Me.SUM_DSW_MAZ.KeyStringDown = Nothing
		Me.SUM_DSW_MAZ.LimitTONumber = True
		Me.SUM_DSW_MAZ.Location = New System.Drawing.Point(6, 174)
		Me.SUM_DSW_MAZ.MaxLength = 12
		Me.SUM_DSW_MAZ.Name = "SUM_DSW_MAZ"
		Me.SUM_DSW_MAZ.NormalValue = 0.0R
		Me.SUM_DSW_MAZ.ReadOnly = True
		Me.SUM_DSW_MAZ.ShowRial = True
		Me.SUM_DSW_MAZ.ShowToolTip = True
		Me.SUM_DSW_MAZ.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_MAZ.SSS = True
		Me.SUM_DSW_MAZ.TabIndex = 304
		Me.SUM_DSW_MAZ.ThousandSeparator = False
		Me.SUM_DSW_MAZ.Visible = False
		'
		'SUM_DSW_ROOZ
		'
		Me.SUM_DSW_ROOZ.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_ROOZ.ConDefKey = False
		Me.SUM_DSW_ROOZ.Dec_number = False
		Me.SUM_DSW_ROOZ.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_ROOZ.EnterToTab = True
		Me.SUM_DSW_ROOZ.FarsiLanguage = True
		Me.SUM_DSW_ROOZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_ROOZ.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_ROOZ.FormatNumber = True
		Me.SUM_DSW_ROOZ.IsFromated = True
		Me.SUM_DSW_ROOZ.KeyStringDown = Nothing
		Me.SUM_DSW_ROOZ.LimitTONumber = True
		Me.SUM_DSW_ROOZ.Location = New System.Drawing.Point(6, 141)
		Me.SUM_DSW_ROOZ.MaxLength = 12
		Me.SUM_DSW_ROOZ.Name = "SUM_DSW_ROOZ"
		Me.SUM_DSW_ROOZ.NormalValue = 0.0R
		Me.SUM_DSW_ROOZ.ReadOnly = True
		Me.SUM_DSW_ROOZ.ShowRial = True
		Me.SUM_DSW_ROOZ.ShowToolTip = True
		Me.SUM_DSW_ROOZ.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_ROOZ.SSS = True
		Me.SUM_DSW_ROOZ.TabIndex = 305
		Me.SUM_DSW_ROOZ.ThousandSeparator = False
		Me.SUM_DSW_ROOZ.Visible = False
		'
		'SUM_DSW_DD
		'
		Me.SUM_DSW_DD.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SUM_DSW_DD.ConDefKey = False
		Me.SUM_DSW_DD.Dec_number = False
		Me.SUM_DSW_DD.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.SUM_DSW_DD.EnterToTab = True
		Me.SUM_DSW_DD.FarsiLanguage = True
		Me.SUM_DSW_DD.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.SUM_DSW_DD.ForeColor = System.Drawing.Color.Navy
		Me.SUM_DSW_DD.FormatNumber = True
		Me.SUM_DSW_DD.IsFromated = True
		Me.SUM_DSW_DD.KeyStringDown = Nothing
		Me.SUM_DSW_DD.LimitTONumber = True
		Me.SUM_DSW_DD.Location = New System.Drawing.Point(6, 109)
		Me.SUM_DSW_DD.MaxLength = 12
		Me.SUM_DSW_DD.Name = "SUM_DSW_DD"
		Me.SUM_DSW_DD.NormalValue = 0.0R
		Me.SUM_DSW_DD.ReadOnly = True
		Me.SUM_DSW_DD.ShowRial = False
		Me.SUM_DSW_DD.ShowToolTip = True
		Me.SUM_DSW_DD.Size = New System.Drawing.Size(151, 32)
		Me.SUM_DSW_DD.SSS = True
		Me.SUM_DSW_DD.TabIndex = 306
		Me.SUM_DSW_DD.ThousandSeparator = False
		Me.SUM_DSW_DD.Visible = False
		'
		'lbl_DSW_YY
		'
		Me.lbl_DSW_YY.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_YY.Location = New System.Drawing.Point(533, 49)
		Me.lbl_DSW_YY.Name = "lbl_DSW_YY"
		Me.lbl_DSW_YY.Size = New System.Drawing.Size(72, 19)
		Me.lbl_DSW_YY.TabIndex = 307
		Me.lbl_DSW_YY.Tag = ""
		Me.lbl_DSW_YY.Text = "0"
		Me.lbl_DSW_YY.Visible = False
		'
		'lbl_DSW_ID
		'
		Me.lbl_DSW_ID.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_DSW_ID.Location = New System.Drawing.Point(486, 13)
		Me.lbl_DSW_ID.Name = "lbl_DSW_ID"
		Me.lbl_DSW_ID.Size = New System.Drawing.Size(69, 19)
		Me.lbl_DSW_ID.TabIndex = 308
		Me.lbl_DSW_ID.Tag = "0"
		Me.lbl_DSW_ID.Text = "0"
		Me.lbl_DSW_ID.Visible = False
		'
		'lbl_DSW_MM
		'
		Me.lbl_DSW_MM.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_MM.Location = New System.Drawing.Point(529, 82)
		Me.lbl_DSW_MM.Name = "lbl_DSW_MM"
		Me.lbl_DSW_MM.Size = New System.Drawing.Size(76, 19)
		Me.lbl_DSW_MM.TabIndex = 309
		Me.lbl_DSW_MM.Tag = ""
		Me.lbl_DSW_MM.Text = "0"
		Me.lbl_DSW_MM.Visible = False
		'
		'lbl_DSW_LISTNO
		'
		Me.lbl_DSW_LISTNO.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_LISTNO.Location = New System.Drawing.Point(498, 115)
		Me.lbl_DSW_LISTNO.Name = "lbl_DSW_LISTNO"
		Me.lbl_DSW_LISTNO.Size = New System.Drawing.Size(57, 19)
		Me.lbl_DSW_LISTNO.TabIndex = 310
		Me.lbl_DSW_LISTNO.Tag = ""
		Me.lbl_DSW_LISTNO.Text = "0"
		Me.lbl_DSW_LISTNO.Visible = False
		'
		'lbl_DSW_ID1
		'
		Me.lbl_DSW_ID1.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_ID1.Location = New System.Drawing.Point(477, 148)
		Me.lbl_DSW_ID1.Name = "lbl_DSW_ID1"
		Me.lbl_DSW_ID1.Size = New System.Drawing.Size(78, 19)
		Me.lbl_DSW_ID1.TabIndex = 311
		Me.lbl_DSW_ID1.Tag = ""
		Me.lbl_DSW_ID1.Text = "0"
		Me.lbl_DSW_ID1.Visible = False
		'
		'lbl_DSW_FNAME
		'
		Me.lbl_DSW_FNAME.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_FNAME.Location = New System.Drawing.Point(443, 181)
		Me.lbl_DSW_FNAME.Name = "lbl_DSW_FNAME"
		Me.lbl_DSW_FNAME.Size = New System.Drawing.Size(66, 19)
		Me.lbl_DSW_FNAME.TabIndex = 312
		Me.lbl_DSW_FNAME.Tag = ""
		Me.lbl_DSW_FNAME.Text = "0"
		Me.lbl_DSW_FNAME.Visible = False
		'
		'lbl_DSW_LNAME
		'
		Me.lbl_DSW_LNAME.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_LNAME.Location = New System.Drawing.Point(410, 214)
		Me.lbl_DSW_LNAME.Name = "lbl_DSW_LNAME"
		Me.lbl_DSW_LNAME.Size = New System.Drawing.Size(52, 19)
		Me.lbl_DSW_LNAME.TabIndex = 313
		Me.lbl_DSW_LNAME.Tag = ""
		Me.lbl_DSW_LNAME.Text = "0"
		Me.lbl_DSW_LNAME.Visible = False
		'
		'lbl_DSW_DNAME
		'
		Me.lbl_DSW_DNAME.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_DNAME.Location = New System.Drawing.Point(425, 247)
		Me.lbl_DSW_DNAME.Name = "lbl_DSW_DNAME"
		Me.lbl_DSW_DNAME.Size = New System.Drawing.Size(85, 19)
		Me.lbl_DSW_DNAME.TabIndex = 314
		Me.lbl_DSW_DNAME.Tag = ""
		Me.lbl_DSW_DNAME.Text = "0"
		Me.lbl_DSW_DNAME.Visible = False
		'
		'lbl_DSW_IDNO
		'
		Me.lbl_DSW_IDNO.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_IDNO.Location = New System.Drawing.Point(447, 280)
		Me.lbl_DSW_IDNO.Name = "lbl_DSW_IDNO"
		Me.lbl_DSW_IDNO.Size = New System.Drawing.Size(92, 19)
		Me.lbl_DSW_IDNO.TabIndex = 315
		Me.lbl_DSW_IDNO.Tag = ""
		Me.lbl_DSW_IDNO.Text = "0"
		Me.lbl_DSW_IDNO.Visible = False
		'
		'lbl_DSW_IDPLC
		'
		Me.lbl_DSW_IDPLC.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_IDPLC.Location = New System.Drawing.Point(404, 313)
		Me.lbl_DSW_IDPLC.Name = "lbl_DSW_IDPLC"
		Me.lbl_DSW_IDPLC.Size = New System.Drawing.Size(54, 19)
		Me.lbl_DSW_IDPLC.TabIndex = 316
		Me.lbl_DSW_IDPLC.Tag = ""
		Me.lbl_DSW_IDPLC.Text = "0"
		Me.lbl_DSW_IDPLC.Visible = False
		'
		'lbl_DSW_IDATE
		'
		Me.lbl_DSW_IDATE.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DSW_IDATE.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_IDATE.Location = New System.Drawing.Point(507, 346)
		Me.lbl_DSW_IDATE.Name = "lbl_DSW_IDATE"
		Me.lbl_DSW_IDATE.Size = New System.Drawing.Size(54, 19)
		Me.lbl_DSW_IDATE.TabIndex = 317
		Me.lbl_DSW_IDATE.Tag = ""
		Me.lbl_DSW_IDATE.Text = "0"
		Me.lbl_DSW_IDATE.Visible = False
		'
		'lbl_DSW_BDATE
		'
		Me.lbl_DSW_BDATE.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DSW_BDATE.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_BDATE.Location = New System.Drawing.Point(498, 379)
		Me.lbl_DSW_BDATE.Name = "lbl_DSW_BDATE"
		Me.lbl_DSW_BDATE.Size = New System.Drawing.Size(66, 19)
		Me.lbl_DSW_BDATE.TabIndex = 318
		Me.lbl_DSW_BDATE.Tag = ""
		Me.lbl_DSW_BDATE.Text = "0"
		Me.lbl_DSW_BDATE.Visible = False
		'
		'lbl_DSW_SEX
		'
		Me.lbl_DSW_SEX.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DSW_SEX.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_SEX.Location = New System.Drawing.Point(527, 412)
		Me.lbl_DSW_SEX.Name = "lbl_DSW_SEX"
		Me.lbl_DSW_SEX.Size = New System.Drawing.Size(79, 19)
		Me.lbl_DSW_SEX.TabIndex = 319
		Me.lbl_DSW_SEX.Tag = ""
		Me.lbl_DSW_SEX.Text = "0"
		Me.lbl_DSW_SEX.Visible = False
		'
		'lbl_DSW_NAT
		'
		Me.lbl_DSW_NAT.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DSW_NAT.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_NAT.Location = New System.Drawing.Point(498, 443)
		Me.lbl_DSW_NAT.Name = "lbl_DSW_NAT"
		Me.lbl_DSW_NAT.Size = New System.Drawing.Size(58, 19)
		Me.lbl_DSW_NAT.TabIndex = 320
		Me.lbl_DSW_NAT.Tag = ""
		Me.lbl_DSW_NAT.Text = "0"
		Me.lbl_DSW_NAT.Visible = False
		'
		'lbl_DSW_OCP
		'
		Me.lbl_DSW_OCP.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_OCP.Location = New System.Drawing.Point(3, 16)
		Me.lbl_DSW_OCP.Name = "lbl_DSW_OCP"
		Me.lbl_DSW_OCP.Size = New System.Drawing.Size(65, 19)
		Me.lbl_DSW_OCP.TabIndex = 321
		Me.lbl_DSW_OCP.Tag = ""
		Me.lbl_DSW_OCP.Text = "0"
		Me.lbl_DSW_OCP.Visible = False
		'
		'lbl_DSW_SDATE
		'
		Me.lbl_DSW_SDATE.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_SDATE.Location = New System.Drawing.Point(130, 49)
		Me.lbl_DSW_SDATE.Name = "lbl_DSW_SDATE"
		Me.lbl_DSW_SDATE.Size = New System.Drawing.Size(71, 19)
		Me.lbl_DSW_SDATE.TabIndex = 322
		Me.lbl_DSW_SDATE.Tag = ""
		Me.lbl_DSW_SDATE.Text = "0"
		Me.lbl_DSW_SDATE.Visible = False
		'
		'lbl_DSW_EDATE
		'
		Me.lbl_DSW_EDATE.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.lbl_DSW_EDATE.Location = New System.Drawing.Point(138, 82)
		Me.lbl_DSW_EDATE.Name = "lbl_DSW_EDATE"
		Me.lbl_DSW_EDATE.Size = New System.Drawing.Size(64, 19)
		Me.lbl_DSW_EDATE.TabIndex = 323
		Me.lbl_DSW_EDATE.Tag = ""
		Me.lbl_DSW_EDATE.Text = "0"
		Me.lbl_DSW_EDATE.Visible = False
		'
		'Lbl_PER_NATCOD
		'
		Me.Lbl_PER_NATCOD.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lbl_PER_NATCOD.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.Lbl_PER_NATCOD.Location = New System.Drawing.Point(55, 412)
		Me.Lbl_PER_NATCOD.Name = "Lbl_PER_NATCOD"
		Me.Lbl_PER_NATCOD.Size = New System.Drawing.Size(111, 19)
		Me.Lbl_PER_NATCOD.TabIndex = 324
		Me.Lbl_PER_NATCOD.Tag = ""
		Me.Lbl_PER_NATCOD.Text = "0"
		Me.Lbl_PER_NATCOD.Visible = False
		'
		'Chk_NamyeshField
		'
		Me.Chk_NamyeshField.AutoSize = True
		Me.Chk_NamyeshField.EnterToTab = False
		Me.Chk_NamyeshField.Location = New System.Drawing.Point(320, 451)
		Me.Chk_NamyeshField.Name = "Chk_NamyeshField"
		Me.Chk_NamyeshField.Size = New System.Drawing.Size(143, 30)
		Me.Chk_NamyeshField.TabIndex = 56820
		Me.Chk_NamyeshField.Text = "نمایش کنترل فیلدها"
		Me.Chk_NamyeshField.UseVisualStyleBackColor = True
		'
		'FrmDbfRowEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(8, 26)
		Me.BackColor = System.Drawing.Color.LightSteelBlue
		Me.ClientSize = New System.Drawing.Size(794, 502)
		Me.Controls.Add(Me.Chk_NamyeshField)
		Me.Controls.Add(Me.Lbl_PER_NATCOD)
		Me.Controls.Add(Me.lbl_DSW_EDATE)
		Me.Controls.Add(Me.lbl_DSW_SDATE)
		Me.Controls.Add(Me.lbl_DSW_OCP)
		Me.Controls.Add(Me.lbl_DSW_NAT)
		Me.Controls.Add(Me.lbl_DSW_SEX)
		Me.Controls.Add(Me.lbl_DSW_BDATE)
		Me.Controls.Add(Me.lbl_DSW_IDATE)
		Me.Controls.Add(Me.lbl_DSW_IDPLC)
		Me.Controls.Add(Me.lbl_DSW_IDNO)
		Me.Controls.Add(Me.lbl_DSW_DNAME)
		Me.Controls.Add(Me.lbl_DSW_LNAME)
		Me.Controls.Add(Me.lbl_DSW_FNAME)
		Me.Controls.Add(Me.lbl_DSW_ID1)
		Me.Controls.Add(Me.lbl_DSW_LISTNO)
		Me.Controls.Add(Me.lbl_DSW_MM)
		Me.Controls.Add(Me.lbl_DSW_ID)
		Me.Controls.Add(Me.lbl_DSW_YY)
		Me.Controls.Add(Me.SUM_DSW_DD)
		Me.Controls.Add(Me.SUM_DSW_ROOZ)
		Me.Controls.Add(Me.SUM_DSW_MAZ)
		Me.Controls.Add(Me.SUM_DSW_MAH)
		Me.Controls.Add(Me.SUM_DSW_MASH)
		Me.Controls.Add(Me.SUM_DSW_TOTL)
		Me.Controls.Add(Me.SUM_DSW_BIME)
		Me.Controls.Add(Me.TXT_DSW_JOB)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.TXT_PER_NATCOD)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.txt_DSW_BDATE)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.txt_DSW_PRATE)
		Me.Controls.Add(Me.txt_DSW_BIME)
		Me.Controls.Add(Me.txt_DSW_TOTL)
		Me.Controls.Add(Me.txt_DSW_MASH)
		Me.Controls.Add(Me.txt_DSW_MAH)
		Me.Controls.Add(Me.txt_DSW_MAZ)
		Me.Controls.Add(Me.txt_DSW_ROOZ)
		Me.Controls.Add(Me.txt_DSW_DD)
		Me.Controls.Add(Me.txt_DSW_EDATE)
		Me.Controls.Add(Me.txt_DSW_SDATE)
		Me.Controls.Add(Me.txt_DSW_OCP)
		Me.Controls.Add(Me.txt_DSW_NAT)
		Me.Controls.Add(Me.txt_DSW_SEX)
		Me.Controls.Add(Me.txt_DSW_IDATE)
		Me.Controls.Add(Me.txt_DSW_IDPLC)
		Me.Controls.Add(Me.txt_DSW_IDNO)
		Me.Controls.Add(Me.txt_DSW_DNAME)
		Me.Controls.Add(Me.txt_DSW_LNAME)
		Me.Controls.Add(Me.txt_DSW_FNAME)
		Me.Controls.Add(Me.txt_DSW_ID1)
		Me.Controls.Add(Me.txt_DSW_LISTNO)
		Me.Controls.Add(Me.txt_DSW_MM)
		Me.Controls.Add(Me.txt_DSW_YY)
		Me.Controls.Add(Me.Label40)
		Me.Controls.Add(Me.Label39)
		Me.Controls.Add(Me.Label38)
		Me.Controls.Add(Me.Label37)
		Me.Controls.Add(Me.Label36)
		Me.Controls.Add(Me.Label35)
		Me.Controls.Add(Me.Label34)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Label31)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.txt_DSW_ID)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.btn_exit)
		Me.Controls.Add(Me.btn_save)
		Me.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.ForeColor = System.Drawing.Color.Navy
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "FrmDbfRowEdit"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ویرایش"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

#End Region

End Class
