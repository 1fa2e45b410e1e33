<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDbfRowKarEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_DSK_ID = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_DSK_YY = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_MM = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_LISTNO = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_NAME = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_FARM = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_ADRS = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_DISC = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TROOZ = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TMAH = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TMAZ = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TMASH = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TTOTL = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_TKOSO = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_RATE = New Namvar.Ctrl.MyToolTipFormatText()
        Me.TXT_MON_PYM = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_DSK_NUM = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_DSK_TDD = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXT_DSK_TBIME = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_DSK_BIC = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBLAA = New System.Windows.Forms.Label()
        Me.TXT_DSK_BIMH = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_DSK_PRATE = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_DSK_KIND = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn_save
        '
        Me.btn_save.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_save.Location = New System.Drawing.Point(56, 458)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(76, 32)
        Me.btn_save.TabIndex = 23
        Me.btn_save.Text = "ذخیره"
        Me.btn_save.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btn_save.UseCompatibleTextRendering = True
        '
        'btn_exit
        '
        Me.btn_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_exit.Location = New System.Drawing.Point(388, 458)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(76, 30)
        Me.btn_exit.TabIndex = 24
        Me.btn_exit.Text = "انصراف"
        Me.btn_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btn_exit.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(744, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 19)
        Me.Label12.TabIndex = 247
        Me.Label12.Text = "DSk_ID"
        '
        'txt_DSK_ID
        '
        Me.txt_DSK_ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_ID.ConDefKey = False
        Me.txt_DSK_ID.Dec_number = False
        Me.txt_DSK_ID.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_ID.EnterToTab = True
        Me.txt_DSK_ID.FarsiLanguage = True
        Me.txt_DSK_ID.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_ID.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_ID.FormatNumber = False
        Me.txt_DSK_ID.IsFromated = False
        Me.txt_DSK_ID.KeyStringDown = Nothing
        Me.txt_DSK_ID.LimitTONumber = False
        Me.txt_DSK_ID.Location = New System.Drawing.Point(517, 14)
        Me.txt_DSK_ID.MaxLength = 10
        Me.txt_DSK_ID.Name = "txt_DSK_ID"
        Me.txt_DSK_ID.NormalValue = 0.0R
        Me.txt_DSK_ID.ShowRial = False
        Me.txt_DSK_ID.ShowToolTip = False
        Me.txt_DSK_ID.Size = New System.Drawing.Size(222, 32)
        Me.txt_DSK_ID.SSS = False
        Me.txt_DSK_ID.TabIndex = 0
        Me.txt_DSK_ID.ThousandSeparator = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(744, 213)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 19)
        Me.Label14.TabIndex = 249
        Me.Label14.Text = "DSK_YY"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(744, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 19)
        Me.Label15.TabIndex = 250
        Me.Label15.Text = "DSK_MM"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(744, 277)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 19)
        Me.Label21.TabIndex = 251
        Me.Label21.Text = "DSK_LISTNO"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.Location = New System.Drawing.Point(744, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 19)
        Me.Label29.TabIndex = 253
        Me.Label29.Text = "DSK_NAME"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(744, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 19)
        Me.Label1.TabIndex = 254
        Me.Label1.Text = "DSK_ADRS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(744, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 19)
        Me.Label2.TabIndex = 255
        Me.Label2.Text = "DSK_FARM"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(744, 309)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 19)
        Me.Label4.TabIndex = 257
        Me.Label4.Text = "DSK_DISC"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.Location = New System.Drawing.Point(300, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 19)
        Me.Label33.TabIndex = 264
        Me.Label33.Text = "DSK_TROOZ"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label35.Location = New System.Drawing.Point(300, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 19)
        Me.Label35.TabIndex = 266
        Me.Label35.Text = "DSK_TMAZ"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label36.Location = New System.Drawing.Point(300, 116)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 19)
        Me.Label36.TabIndex = 267
        Me.Label36.Text = "DSK_TMASH"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label37.Location = New System.Drawing.Point(300, 53)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 19)
        Me.Label37.TabIndex = 268
        Me.Label37.Text = "DSK_TMAH"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label38.Location = New System.Drawing.Point(300, 153)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 19)
        Me.Label38.TabIndex = 269
        Me.Label38.Text = "DSK_TTOTL"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label39.Location = New System.Drawing.Point(300, 213)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(99, 19)
        Me.Label39.TabIndex = 270
        Me.Label39.Text = "DSK_TKOSO"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label40.Location = New System.Drawing.Point(300, 277)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 19)
        Me.Label40.TabIndex = 271
        Me.Label40.Text = "DSK_RATE"
        '
        'txt_DSK_YY
        '
        Me.txt_DSK_YY.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_YY.ConDefKey = False
        Me.txt_DSK_YY.Dec_number = False
        Me.txt_DSK_YY.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_YY.EnterToTab = True
        Me.txt_DSK_YY.FarsiLanguage = True
        Me.txt_DSK_YY.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_YY.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_YY.FormatNumber = True
        Me.txt_DSK_YY.IsFromated = True
        Me.txt_DSK_YY.KeyStringDown = Nothing
        Me.txt_DSK_YY.LimitTONumber = True
        Me.txt_DSK_YY.Location = New System.Drawing.Point(672, 206)
        Me.txt_DSK_YY.MaxLength = 2
        Me.txt_DSK_YY.Name = "txt_DSK_YY"
        Me.txt_DSK_YY.NormalValue = 0.0R
        Me.txt_DSK_YY.ShowRial = False
        Me.txt_DSK_YY.ShowToolTip = False
        Me.txt_DSK_YY.Size = New System.Drawing.Size(67, 32)
        Me.txt_DSK_YY.SSS = False
        Me.txt_DSK_YY.TabIndex = 5
        Me.txt_DSK_YY.ThousandSeparator = False
        '
        'txt_DSK_MM
        '
        Me.txt_DSK_MM.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_MM.ConDefKey = False
        Me.txt_DSK_MM.Dec_number = False
        Me.txt_DSK_MM.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_MM.EnterToTab = True
        Me.txt_DSK_MM.FarsiLanguage = True
        Me.txt_DSK_MM.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_MM.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_MM.FormatNumber = True
        Me.txt_DSK_MM.IsFromated = True
        Me.txt_DSK_MM.KeyStringDown = Nothing
        Me.txt_DSK_MM.LimitTONumber = True
        Me.txt_DSK_MM.Location = New System.Drawing.Point(672, 238)
        Me.txt_DSK_MM.MaxLength = 2
        Me.txt_DSK_MM.Name = "txt_DSK_MM"
        Me.txt_DSK_MM.NormalValue = 0.0R
        Me.txt_DSK_MM.ShowRial = False
        Me.txt_DSK_MM.ShowToolTip = False
        Me.txt_DSK_MM.Size = New System.Drawing.Size(67, 32)
        Me.txt_DSK_MM.SSS = False
        Me.txt_DSK_MM.TabIndex = 6
        Me.txt_DSK_MM.ThousandSeparator = False
        '
        'txt_DSK_LISTNO
        '
        Me.txt_DSK_LISTNO.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_LISTNO.ConDefKey = False
        Me.txt_DSK_LISTNO.Dec_number = False
        Me.txt_DSK_LISTNO.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_LISTNO.EnterToTab = True
        Me.txt_DSK_LISTNO.FarsiLanguage = True
        Me.txt_DSK_LISTNO.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_LISTNO.FormatNumber = True
        Me.txt_DSK_LISTNO.IsFromated = True
        Me.txt_DSK_LISTNO.KeyStringDown = Nothing
        Me.txt_DSK_LISTNO.LimitTONumber = False
        Me.txt_DSK_LISTNO.Location = New System.Drawing.Point(517, 270)
        Me.txt_DSK_LISTNO.MaxLength = 12
        Me.txt_DSK_LISTNO.Name = "txt_DSK_LISTNO"
        Me.txt_DSK_LISTNO.NormalValue = 0.0R
        Me.txt_DSK_LISTNO.ShowRial = False
        Me.txt_DSK_LISTNO.ShowToolTip = False
        Me.txt_DSK_LISTNO.Size = New System.Drawing.Size(222, 33)
        Me.txt_DSK_LISTNO.SSS = False
        Me.txt_DSK_LISTNO.TabIndex = 7
        Me.txt_DSK_LISTNO.ThousandSeparator = False
        '
        'txt_DSK_NAME
        '
        Me.txt_DSK_NAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_NAME.ConDefKey = False
        Me.txt_DSK_NAME.Dec_number = False
        Me.txt_DSK_NAME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_NAME.EnterToTab = True
        Me.txt_DSK_NAME.FarsiLanguage = True
        Me.txt_DSK_NAME.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_NAME.FormatNumber = False
        Me.txt_DSK_NAME.IsFromated = False
        Me.txt_DSK_NAME.KeyStringDown = Nothing
        Me.txt_DSK_NAME.LimitTONumber = False
        Me.txt_DSK_NAME.Location = New System.Drawing.Point(424, 46)
        Me.txt_DSK_NAME.MaxLength = 30
        Me.txt_DSK_NAME.Name = "txt_DSK_NAME"
        Me.txt_DSK_NAME.NormalValue = 0.0R
        Me.txt_DSK_NAME.ShowRial = False
        Me.txt_DSK_NAME.ShowToolTip = False
        Me.txt_DSK_NAME.Size = New System.Drawing.Size(315, 33)
        Me.txt_DSK_NAME.SSS = False
        Me.txt_DSK_NAME.TabIndex = 1
        Me.txt_DSK_NAME.ThousandSeparator = False
        '
        'txt_DSK_FARM
        '
        Me.txt_DSK_FARM.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_FARM.ConDefKey = False
        Me.txt_DSK_FARM.Dec_number = False
        Me.txt_DSK_FARM.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_FARM.EnterToTab = True
        Me.txt_DSK_FARM.FarsiLanguage = True
        Me.txt_DSK_FARM.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_FARM.FormatNumber = False
        Me.txt_DSK_FARM.IsFromated = False
        Me.txt_DSK_FARM.KeyStringDown = Nothing
        Me.txt_DSK_FARM.LimitTONumber = False
        Me.txt_DSK_FARM.Location = New System.Drawing.Point(423, 78)
        Me.txt_DSK_FARM.MaxLength = 41
        Me.txt_DSK_FARM.Name = "txt_DSK_FARM"
        Me.txt_DSK_FARM.NormalValue = 0.0R
        Me.txt_DSK_FARM.ShowRial = True
        Me.txt_DSK_FARM.ShowToolTip = False
        Me.txt_DSK_FARM.Size = New System.Drawing.Size(316, 33)
        Me.txt_DSK_FARM.SSS = False
        Me.txt_DSK_FARM.TabIndex = 2
        Me.txt_DSK_FARM.ThousandSeparator = False
        '
        'txt_DSK_ADRS
        '
        Me.txt_DSK_ADRS.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_ADRS.ConDefKey = False
        Me.txt_DSK_ADRS.Dec_number = False
        Me.txt_DSK_ADRS.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_ADRS.EnterToTab = True
        Me.txt_DSK_ADRS.FarsiLanguage = True
        Me.txt_DSK_ADRS.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_ADRS.FormatNumber = False
        Me.txt_DSK_ADRS.IsFromated = False
        Me.txt_DSK_ADRS.KeyStringDown = Nothing
        Me.txt_DSK_ADRS.LimitTONumber = False
        Me.txt_DSK_ADRS.Location = New System.Drawing.Point(424, 112)
        Me.txt_DSK_ADRS.MaxLength = 71
        Me.txt_DSK_ADRS.Multiline = True
        Me.txt_DSK_ADRS.Name = "txt_DSK_ADRS"
        Me.txt_DSK_ADRS.NormalValue = 0.0R
        Me.txt_DSK_ADRS.ShowRial = False
        Me.txt_DSK_ADRS.ShowToolTip = False
        Me.txt_DSK_ADRS.Size = New System.Drawing.Size(315, 62)
        Me.txt_DSK_ADRS.SSS = False
        Me.txt_DSK_ADRS.TabIndex = 3
        Me.txt_DSK_ADRS.ThousandSeparator = False
        '
        'txt_DSK_DISC
        '
        Me.txt_DSK_DISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_DISC.ConDefKey = False
        Me.txt_DSK_DISC.Dec_number = False
        Me.txt_DSK_DISC.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_DISC.EnterToTab = True
        Me.txt_DSK_DISC.FarsiLanguage = True
        Me.txt_DSK_DISC.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_DISC.FormatNumber = False
        Me.txt_DSK_DISC.IsFromated = False
        Me.txt_DSK_DISC.KeyStringDown = Nothing
        Me.txt_DSK_DISC.LimitTONumber = False
        Me.txt_DSK_DISC.Location = New System.Drawing.Point(423, 302)
        Me.txt_DSK_DISC.MaxLength = 30
        Me.txt_DSK_DISC.Name = "txt_DSK_DISC"
        Me.txt_DSK_DISC.NormalValue = 0.0R
        Me.txt_DSK_DISC.ShowRial = True
        Me.txt_DSK_DISC.ShowToolTip = False
        Me.txt_DSK_DISC.Size = New System.Drawing.Size(316, 33)
        Me.txt_DSK_DISC.SSS = False
        Me.txt_DSK_DISC.TabIndex = 8
        Me.txt_DSK_DISC.ThousandSeparator = False
        '
        'txt_DSK_TROOZ
        '
        Me.txt_DSK_TROOZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TROOZ.ConDefKey = False
        Me.txt_DSK_TROOZ.Dec_number = False
        Me.txt_DSK_TROOZ.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TROOZ.EnterToTab = True
        Me.txt_DSK_TROOZ.FarsiLanguage = True
        Me.txt_DSK_TROOZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TROOZ.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TROOZ.FormatNumber = True
        Me.txt_DSK_TROOZ.IsFromated = True
        Me.txt_DSK_TROOZ.KeyStringDown = Nothing
        Me.txt_DSK_TROOZ.LimitTONumber = True
        Me.txt_DSK_TROOZ.Location = New System.Drawing.Point(119, 14)
        Me.txt_DSK_TROOZ.MaxLength = 12
        Me.txt_DSK_TROOZ.Name = "txt_DSK_TROOZ"
        Me.txt_DSK_TROOZ.NormalValue = 0.0R
        Me.txt_DSK_TROOZ.ShowRial = True
        Me.txt_DSK_TROOZ.ShowToolTip = True
        Me.txt_DSK_TROOZ.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TROOZ.SSS = True
        Me.txt_DSK_TROOZ.TabIndex = 11
        Me.txt_DSK_TROOZ.ThousandSeparator = True
        '
        'txt_DSK_TMAH
        '
        Me.txt_DSK_TMAH.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TMAH.ConDefKey = False
        Me.txt_DSK_TMAH.Dec_number = False
        Me.txt_DSK_TMAH.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TMAH.EnterToTab = True
        Me.txt_DSK_TMAH.FarsiLanguage = True
        Me.txt_DSK_TMAH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TMAH.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TMAH.FormatNumber = True
        Me.txt_DSK_TMAH.IsFromated = True
        Me.txt_DSK_TMAH.KeyStringDown = Nothing
        Me.txt_DSK_TMAH.LimitTONumber = True
        Me.txt_DSK_TMAH.Location = New System.Drawing.Point(119, 46)
        Me.txt_DSK_TMAH.MaxLength = 12
        Me.txt_DSK_TMAH.Name = "txt_DSK_TMAH"
        Me.txt_DSK_TMAH.NormalValue = 0.0R
        Me.txt_DSK_TMAH.ShowRial = True
        Me.txt_DSK_TMAH.ShowToolTip = True
        Me.txt_DSK_TMAH.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TMAH.SSS = True
        Me.txt_DSK_TMAH.TabIndex = 12
        Me.txt_DSK_TMAH.ThousandSeparator = True
        '
        'txt_DSK_TMAZ
        '
        Me.txt_DSK_TMAZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TMAZ.ConDefKey = False
        Me.txt_DSK_TMAZ.Dec_number = False
        Me.txt_DSK_TMAZ.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TMAZ.EnterToTab = True
        Me.txt_DSK_TMAZ.FarsiLanguage = True
        Me.txt_DSK_TMAZ.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TMAZ.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TMAZ.FormatNumber = True
        Me.txt_DSK_TMAZ.IsFromated = True
        Me.txt_DSK_TMAZ.KeyStringDown = Nothing
        Me.txt_DSK_TMAZ.LimitTONumber = True
        Me.txt_DSK_TMAZ.Location = New System.Drawing.Point(119, 78)
        Me.txt_DSK_TMAZ.MaxLength = 12
        Me.txt_DSK_TMAZ.Name = "txt_DSK_TMAZ"
        Me.txt_DSK_TMAZ.NormalValue = 0.0R
        Me.txt_DSK_TMAZ.ShowRial = True
        Me.txt_DSK_TMAZ.ShowToolTip = True
        Me.txt_DSK_TMAZ.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TMAZ.SSS = True
        Me.txt_DSK_TMAZ.TabIndex = 13
        Me.txt_DSK_TMAZ.ThousandSeparator = True
        '
        'txt_DSK_TMASH
        '
        Me.txt_DSK_TMASH.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TMASH.ConDefKey = False
        Me.txt_DSK_TMASH.Dec_number = False
        Me.txt_DSK_TMASH.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TMASH.EnterToTab = True
        Me.txt_DSK_TMASH.FarsiLanguage = True
        Me.txt_DSK_TMASH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TMASH.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TMASH.FormatNumber = True
        Me.txt_DSK_TMASH.IsFromated = True
        Me.txt_DSK_TMASH.KeyStringDown = Nothing
        Me.txt_DSK_TMASH.LimitTONumber = True
        Me.txt_DSK_TMASH.Location = New System.Drawing.Point(119, 110)
        Me.txt_DSK_TMASH.MaxLength = 12
        Me.txt_DSK_TMASH.Name = "txt_DSK_TMASH"
        Me.txt_DSK_TMASH.NormalValue = 0.0R
        Me.txt_DSK_TMASH.ShowRial = True
        Me.txt_DSK_TMASH.ShowToolTip = True
        Me.txt_DSK_TMASH.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TMASH.SSS = True
        Me.txt_DSK_TMASH.TabIndex = 14
        Me.txt_DSK_TMASH.ThousandSeparator = True
        '
        'txt_DSK_TTOTL
        '
        Me.txt_DSK_TTOTL.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TTOTL.ConDefKey = False
        Me.txt_DSK_TTOTL.Dec_number = False
        Me.txt_DSK_TTOTL.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TTOTL.EnterToTab = True
        Me.txt_DSK_TTOTL.FarsiLanguage = True
        Me.txt_DSK_TTOTL.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TTOTL.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TTOTL.FormatNumber = True
        Me.txt_DSK_TTOTL.IsFromated = True
        Me.txt_DSK_TTOTL.KeyStringDown = Nothing
        Me.txt_DSK_TTOTL.LimitTONumber = True
        Me.txt_DSK_TTOTL.Location = New System.Drawing.Point(119, 142)
        Me.txt_DSK_TTOTL.MaxLength = 12
        Me.txt_DSK_TTOTL.Name = "txt_DSK_TTOTL"
        Me.txt_DSK_TTOTL.NormalValue = 0.0R
        Me.txt_DSK_TTOTL.ShowRial = True
        Me.txt_DSK_TTOTL.ShowToolTip = True
        Me.txt_DSK_TTOTL.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TTOTL.SSS = True
        Me.txt_DSK_TTOTL.TabIndex = 15
        Me.txt_DSK_TTOTL.ThousandSeparator = True
        '
        'txt_DSK_TKOSO
        '
        Me.txt_DSK_TKOSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_TKOSO.ConDefKey = False
        Me.txt_DSK_TKOSO.Dec_number = False
        Me.txt_DSK_TKOSO.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_TKOSO.EnterToTab = True
        Me.txt_DSK_TKOSO.FarsiLanguage = True
        Me.txt_DSK_TKOSO.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_TKOSO.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_TKOSO.FormatNumber = True
        Me.txt_DSK_TKOSO.IsFromated = True
        Me.txt_DSK_TKOSO.KeyStringDown = Nothing
        Me.txt_DSK_TKOSO.LimitTONumber = True
        Me.txt_DSK_TKOSO.Location = New System.Drawing.Point(119, 206)
        Me.txt_DSK_TKOSO.MaxLength = 12
        Me.txt_DSK_TKOSO.Name = "txt_DSK_TKOSO"
        Me.txt_DSK_TKOSO.NormalValue = 0.0R
        Me.txt_DSK_TKOSO.ShowRial = True
        Me.txt_DSK_TKOSO.ShowToolTip = True
        Me.txt_DSK_TKOSO.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_TKOSO.SSS = True
        Me.txt_DSK_TKOSO.TabIndex = 17
        Me.txt_DSK_TKOSO.ThousandSeparator = True
        '
        'txt_DSK_RATE
        '
        Me.txt_DSK_RATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_RATE.ConDefKey = False
        Me.txt_DSK_RATE.Dec_number = False
        Me.txt_DSK_RATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_RATE.EnterToTab = True
        Me.txt_DSK_RATE.FarsiLanguage = True
        Me.txt_DSK_RATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_RATE.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_RATE.FormatNumber = True
        Me.txt_DSK_RATE.IsFromated = True
        Me.txt_DSK_RATE.KeyStringDown = Nothing
        Me.txt_DSK_RATE.LimitTONumber = True
        Me.txt_DSK_RATE.Location = New System.Drawing.Point(172, 270)
        Me.txt_DSK_RATE.MaxLength = 9
        Me.txt_DSK_RATE.Name = "txt_DSK_RATE"
        Me.txt_DSK_RATE.NormalValue = 0.0R
        Me.txt_DSK_RATE.ShowRial = False
        Me.txt_DSK_RATE.ShowToolTip = False
        Me.txt_DSK_RATE.Size = New System.Drawing.Size(112, 32)
        Me.txt_DSK_RATE.SSS = False
        Me.txt_DSK_RATE.TabIndex = 19
        Me.txt_DSK_RATE.ThousandSeparator = False
        '
        'TXT_MON_PYM
        '
        Me.TXT_MON_PYM.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_MON_PYM.ConDefKey = False
        Me.TXT_MON_PYM.Dec_number = False
        Me.TXT_MON_PYM.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_MON_PYM.EnterToTab = True
        Me.TXT_MON_PYM.FarsiLanguage = True
        Me.TXT_MON_PYM.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_MON_PYM.ForeColor = System.Drawing.Color.Navy
        Me.TXT_MON_PYM.FormatNumber = True
        Me.TXT_MON_PYM.IsFromated = True
        Me.TXT_MON_PYM.KeyStringDown = Nothing
        Me.TXT_MON_PYM.LimitTONumber = True
        Me.TXT_MON_PYM.Location = New System.Drawing.Point(1, 362)
        Me.TXT_MON_PYM.MaxLength = 28
        Me.TXT_MON_PYM.Name = "TXT_MON_PYM"
        Me.TXT_MON_PYM.NormalValue = 0.0R
        Me.TXT_MON_PYM.ShowRial = False
        Me.TXT_MON_PYM.ShowToolTip = False
        Me.TXT_MON_PYM.Size = New System.Drawing.Size(283, 32)
        Me.TXT_MON_PYM.SSS = False
        Me.TXT_MON_PYM.TabIndex = 22
        Me.TXT_MON_PYM.ThousandSeparator = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(300, 369)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 19)
        Me.Label11.TabIndex = 299
        Me.Label11.Text = "MON_PYM"
        '
        'TXT_DSK_NUM
        '
        Me.TXT_DSK_NUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_NUM.ConDefKey = False
        Me.TXT_DSK_NUM.Dec_number = False
        Me.TXT_DSK_NUM.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_NUM.EnterToTab = True
        Me.TXT_DSK_NUM.FarsiLanguage = True
        Me.TXT_DSK_NUM.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_NUM.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_NUM.FormatNumber = True
        Me.TXT_DSK_NUM.IsFromated = True
        Me.TXT_DSK_NUM.KeyStringDown = Nothing
        Me.TXT_DSK_NUM.LimitTONumber = True
        Me.TXT_DSK_NUM.Location = New System.Drawing.Point(661, 334)
        Me.TXT_DSK_NUM.MaxLength = 5
        Me.TXT_DSK_NUM.Name = "TXT_DSK_NUM"
        Me.TXT_DSK_NUM.NormalValue = 0.0R
        Me.TXT_DSK_NUM.ShowRial = False
        Me.TXT_DSK_NUM.ShowToolTip = False
        Me.TXT_DSK_NUM.Size = New System.Drawing.Size(78, 32)
        Me.TXT_DSK_NUM.SSS = False
        Me.TXT_DSK_NUM.TabIndex = 9
        Me.TXT_DSK_NUM.ThousandSeparator = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(744, 341)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 19)
        Me.Label3.TabIndex = 301
        Me.Label3.Text = "DSK_NUM"
        '
        'TXT_DSK_TDD
        '
        Me.TXT_DSK_TDD.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_TDD.ConDefKey = False
        Me.TXT_DSK_TDD.Dec_number = False
        Me.TXT_DSK_TDD.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_TDD.EnterToTab = True
        Me.TXT_DSK_TDD.FarsiLanguage = True
        Me.TXT_DSK_TDD.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_TDD.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_TDD.FormatNumber = True
        Me.TXT_DSK_TDD.IsFromated = True
        Me.TXT_DSK_TDD.KeyStringDown = Nothing
        Me.TXT_DSK_TDD.LimitTONumber = True
        Me.TXT_DSK_TDD.Location = New System.Drawing.Point(649, 362)
        Me.TXT_DSK_TDD.MaxLength = 6
        Me.TXT_DSK_TDD.Name = "TXT_DSK_TDD"
        Me.TXT_DSK_TDD.NormalValue = 0.0R
        Me.TXT_DSK_TDD.ShowRial = False
        Me.TXT_DSK_TDD.ShowToolTip = False
        Me.TXT_DSK_TDD.Size = New System.Drawing.Size(90, 32)
        Me.TXT_DSK_TDD.SSS = False
        Me.TXT_DSK_TDD.TabIndex = 10
        Me.TXT_DSK_TDD.ThousandSeparator = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(744, 369)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 19)
        Me.Label5.TabIndex = 303
        Me.Label5.Text = "DSK_TDD"
        '
        'TXT_DSK_TBIME
        '
        Me.TXT_DSK_TBIME.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_TBIME.ConDefKey = False
        Me.TXT_DSK_TBIME.Dec_number = False
        Me.TXT_DSK_TBIME.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_TBIME.EnterToTab = True
        Me.TXT_DSK_TBIME.FarsiLanguage = True
        Me.TXT_DSK_TBIME.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_TBIME.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_TBIME.FormatNumber = True
        Me.TXT_DSK_TBIME.IsFromated = True
        Me.TXT_DSK_TBIME.KeyStringDown = Nothing
        Me.TXT_DSK_TBIME.LimitTONumber = True
        Me.TXT_DSK_TBIME.Location = New System.Drawing.Point(119, 174)
        Me.TXT_DSK_TBIME.MaxLength = 12
        Me.TXT_DSK_TBIME.Name = "TXT_DSK_TBIME"
        Me.TXT_DSK_TBIME.NormalValue = 0.0R
        Me.TXT_DSK_TBIME.ShowRial = True
        Me.TXT_DSK_TBIME.ShowToolTip = True
        Me.TXT_DSK_TBIME.Size = New System.Drawing.Size(165, 32)
        Me.TXT_DSK_TBIME.SSS = True
        Me.TXT_DSK_TBIME.TabIndex = 16
        Me.TXT_DSK_TBIME.ThousandSeparator = True
        '
        'txt_DSK_BIC
        '
        Me.txt_DSK_BIC.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_DSK_BIC.ConDefKey = False
        Me.txt_DSK_BIC.Dec_number = False
        Me.txt_DSK_BIC.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_DSK_BIC.EnterToTab = True
        Me.txt_DSK_BIC.FarsiLanguage = True
        Me.txt_DSK_BIC.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_DSK_BIC.ForeColor = System.Drawing.Color.Navy
        Me.txt_DSK_BIC.FormatNumber = True
        Me.txt_DSK_BIC.IsFromated = True
        Me.txt_DSK_BIC.KeyStringDown = Nothing
        Me.txt_DSK_BIC.LimitTONumber = True
        Me.txt_DSK_BIC.Location = New System.Drawing.Point(119, 238)
        Me.txt_DSK_BIC.MaxLength = 12
        Me.txt_DSK_BIC.Name = "txt_DSK_BIC"
        Me.txt_DSK_BIC.NormalValue = 0.0R
        Me.txt_DSK_BIC.ShowRial = True
        Me.txt_DSK_BIC.ShowToolTip = True
        Me.txt_DSK_BIC.Size = New System.Drawing.Size(165, 32)
        Me.txt_DSK_BIC.SSS = True
        Me.txt_DSK_BIC.TabIndex = 18
        Me.txt_DSK_BIC.ThousandSeparator = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(300, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 19)
        Me.Label6.TabIndex = 307
        Me.Label6.Text = "DSK_TBIME"
        '
        'LBLAA
        '
        Me.LBLAA.AutoSize = True
        Me.LBLAA.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLAA.Location = New System.Drawing.Point(300, 245)
        Me.LBLAA.Name = "LBLAA"
        Me.LBLAA.Size = New System.Drawing.Size(72, 19)
        Me.LBLAA.TabIndex = 306
        Me.LBLAA.Text = "DSK_BIC"
        '
        'TXT_DSK_BIMH
        '
        Me.TXT_DSK_BIMH.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_BIMH.ConDefKey = False
        Me.TXT_DSK_BIMH.Dec_number = False
        Me.TXT_DSK_BIMH.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_BIMH.EnterToTab = True
        Me.TXT_DSK_BIMH.FarsiLanguage = True
        Me.TXT_DSK_BIMH.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_BIMH.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_BIMH.FormatNumber = True
        Me.TXT_DSK_BIMH.IsFromated = True
        Me.TXT_DSK_BIMH.KeyStringDown = Nothing
        Me.TXT_DSK_BIMH.LimitTONumber = True
        Me.TXT_DSK_BIMH.Location = New System.Drawing.Point(119, 334)
        Me.TXT_DSK_BIMH.MaxLength = 12
        Me.TXT_DSK_BIMH.Name = "TXT_DSK_BIMH"
        Me.TXT_DSK_BIMH.NormalValue = 0.0R
        Me.TXT_DSK_BIMH.ShowRial = True
        Me.TXT_DSK_BIMH.ShowToolTip = True
        Me.TXT_DSK_BIMH.Size = New System.Drawing.Size(165, 32)
        Me.TXT_DSK_BIMH.SSS = True
        Me.TXT_DSK_BIMH.TabIndex = 21
        Me.TXT_DSK_BIMH.ThousandSeparator = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(300, 341)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 19)
        Me.Label8.TabIndex = 309
        Me.Label8.Text = "DSK_BIMH"
        '
        'TXT_DSK_PRATE
        '
        Me.TXT_DSK_PRATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_PRATE.ConDefKey = False
        Me.TXT_DSK_PRATE.Dec_number = False
        Me.TXT_DSK_PRATE.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_PRATE.EnterToTab = True
        Me.TXT_DSK_PRATE.FarsiLanguage = True
        Me.TXT_DSK_PRATE.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_PRATE.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_PRATE.FormatNumber = True
        Me.TXT_DSK_PRATE.IsFromated = True
        Me.TXT_DSK_PRATE.KeyStringDown = Nothing
        Me.TXT_DSK_PRATE.LimitTONumber = True
        Me.TXT_DSK_PRATE.Location = New System.Drawing.Point(232, 302)
        Me.TXT_DSK_PRATE.MaxLength = 2
        Me.TXT_DSK_PRATE.Name = "TXT_DSK_PRATE"
        Me.TXT_DSK_PRATE.NormalValue = 0.0R
        Me.TXT_DSK_PRATE.ShowRial = False
        Me.TXT_DSK_PRATE.ShowToolTip = False
        Me.TXT_DSK_PRATE.Size = New System.Drawing.Size(52, 32)
        Me.TXT_DSK_PRATE.SSS = False
        Me.TXT_DSK_PRATE.TabIndex = 20
        Me.TXT_DSK_PRATE.ThousandSeparator = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(300, 309)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 19)
        Me.Label9.TabIndex = 311
        Me.Label9.Text = "DSK_PRATE"
        '
        'TXT_DSK_KIND
        '
        Me.TXT_DSK_KIND.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TXT_DSK_KIND.ConDefKey = False
        Me.TXT_DSK_KIND.Dec_number = False
        Me.TXT_DSK_KIND.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXT_DSK_KIND.EnterToTab = True
        Me.TXT_DSK_KIND.FarsiLanguage = True
        Me.TXT_DSK_KIND.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXT_DSK_KIND.ForeColor = System.Drawing.Color.Navy
        Me.TXT_DSK_KIND.FormatNumber = True
        Me.TXT_DSK_KIND.IsFromated = True
        Me.TXT_DSK_KIND.KeyStringDown = Nothing
        Me.TXT_DSK_KIND.LimitTONumber = True
        Me.TXT_DSK_KIND.Location = New System.Drawing.Point(672, 174)
        Me.TXT_DSK_KIND.MaxLength = 1
        Me.TXT_DSK_KIND.Name = "TXT_DSK_KIND"
        Me.TXT_DSK_KIND.NormalValue = 0.0R
        Me.TXT_DSK_KIND.ShowRial = False
        Me.TXT_DSK_KIND.ShowToolTip = False
        Me.TXT_DSK_KIND.Size = New System.Drawing.Size(67, 32)
        Me.TXT_DSK_KIND.SSS = False
        Me.TXT_DSK_KIND.TabIndex = 4
        Me.TXT_DSK_KIND.ThousandSeparator = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(744, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 19)
        Me.Label7.TabIndex = 313
        Me.Label7.Text = "DSK_KIND"
        '
        'FrmDbfRowKarEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 26)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(872, 502)
        Me.Controls.Add(Me.TXT_DSK_KIND)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXT_DSK_PRATE)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TXT_DSK_BIMH)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXT_DSK_TBIME)
        Me.Controls.Add(Me.txt_DSK_BIC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBLAA)
        Me.Controls.Add(Me.TXT_DSK_TDD)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXT_DSK_NUM)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_MON_PYM)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_DSK_RATE)
        Me.Controls.Add(Me.txt_DSK_TKOSO)
        Me.Controls.Add(Me.txt_DSK_TTOTL)
        Me.Controls.Add(Me.txt_DSK_TMASH)
        Me.Controls.Add(Me.txt_DSK_TMAZ)
        Me.Controls.Add(Me.txt_DSK_TMAH)
        Me.Controls.Add(Me.txt_DSK_TROOZ)
        Me.Controls.Add(Me.txt_DSK_DISC)
        Me.Controls.Add(Me.txt_DSK_ADRS)
        Me.Controls.Add(Me.txt_DSK_FARM)
        Me.Controls.Add(Me.txt_DSK_NAME)
        Me.Controls.Add(Me.txt_DSK_LISTNO)
        Me.Controls.Add(Me.txt_DSK_MM)
        Me.Controls.Add(Me.txt_DSK_YY)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_DSK_ID)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.btn_save)
        Me.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmDbfRowKarEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ویرایش"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_DSK_ID As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txt_DSK_YY As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_MM As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_LISTNO As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_NAME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_FARM As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_ADRS As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_DISC As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TROOZ As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TMAH As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TMAZ As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TMASH As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TTOTL As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_TKOSO As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_RATE As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents TXT_MON_PYM As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents TXT_DSK_NUM As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_DSK_TDD As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXT_DSK_TBIME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSK_BIC As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBLAA As System.Windows.Forms.Label
    Friend WithEvents TXT_DSK_BIMH As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXT_DSK_PRATE As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TXT_DSK_KIND As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
