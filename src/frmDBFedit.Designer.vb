Partial Class frmDBFedit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBFedit))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.BtnCSV = New System.Windows.Forms.Button()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.BtnAboutMe = New System.Windows.Forms.Button()
        Me.btnExcel = New System.Windows.Forms.Button()
        Me.BtnCHap = New System.Windows.Forms.Button()
        Me.Chk_BainReshteh = New Namvar.Ctrl.MyCheckBox()
        Me.MyCombobox2 = New Namvar.Ctrl.MyCombobox()
        Me.txt_Search = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.CustomGrid1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_dskKar = New Namvar.Ctrl.MyToolTipFormatText()
        Me.txt_torrolor = New Namvar.Ctrl.MyToolTipFormatText()
        Me.MyCombobox3 = New Namvar.Ctrl.MyCombobox()
        Me.MyCombobox1 = New Namvar.Ctrl.MyCombobox()
        Me.Btn_mohasebh = New System.Windows.Forms.Button()
        Me.btn_filename = New System.Windows.Forms.Button()
        Me.lbl_tedad = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_run_Update = New System.Windows.Forms.Button()
        Me.btn_ins = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.BtnSaveDOSDBFFile = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DS_DBFDSKAR1 = New DS_DBFDSKAR()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.CustomGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_DBFDSKAR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Btn_mohasebh)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn_filename)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl_tedad)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn_run_Update)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn_ins)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn_delete)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn_edit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnSaveDOSDBFFile)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl_id)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(890, 568)
        Me.SplitContainer1.SplitterDistance = 495
        Me.SplitContainer1.TabIndex = 526
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnCSV)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn_exit)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnAboutMe)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnExcel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnCHap)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Chk_BainReshteh)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MyCombobox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txt_Search)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer2.Size = New System.Drawing.Size(890, 495)
        Me.SplitContainer2.SplitterDistance = 56
        Me.SplitContainer2.TabIndex = 0
        '
        'BtnCSV
        '
        Me.BtnCSV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCSV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.BtnCSV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCSV.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCSV.Image = My.Resources.Resources.TEXTFILE
        Me.BtnCSV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCSV.Location = New System.Drawing.Point(248, 5)
        Me.BtnCSV.Name = "BtnCSV"
        Me.BtnCSV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCSV.Size = New System.Drawing.Size(99, 39)
        Me.BtnCSV.TabIndex = 56833
        Me.BtnCSV.Text = "csv متن"
        Me.BtnCSV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnCSV.UseCompatibleTextRendering = True
        Me.BtnCSV.UseVisualStyleBackColor = False
        '
        'btn_exit
        '
        Me.btn_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_exit.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_exit.Image = My.Resources.Resources.pictogram_din_e010_exit
        Me.btn_exit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_exit.Location = New System.Drawing.Point(2, 5)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(98, 39)
        Me.btn_exit.TabIndex = 56832
        Me.btn_exit.Text = "خروج"
        Me.btn_exit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_exit.UseCompatibleTextRendering = True
        Me.btn_exit.UseVisualStyleBackColor = False
        '
        'BtnAboutMe
        '
        Me.BtnAboutMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAboutMe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.BtnAboutMe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAboutMe.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAboutMe.Location = New System.Drawing.Point(828, 5)
        Me.BtnAboutMe.Name = "BtnAboutMe"
        Me.BtnAboutMe.Size = New System.Drawing.Size(54, 44)
        Me.BtnAboutMe.TabIndex = 56831
        Me.BtnAboutMe.Text = "این برنامه"
        Me.BtnAboutMe.UseCompatibleTextRendering = True
        '
        'btnExcel
        '
        Me.btnExcel.BackgroundImage = CType(resources.GetObject("btnExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcel.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.Location = New System.Drawing.Point(171, 5)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExcel.Size = New System.Drawing.Size(77, 39)
        Me.btnExcel.TabIndex = 56825
        Me.btnExcel.Text = "تبدیل متن"
        Me.btnExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcel.UseCompatibleTextRendering = True
        Me.btnExcel.UseVisualStyleBackColor = False
        Me.btnExcel.Visible = False
        '
        'BtnCHap
        '
        Me.BtnCHap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCHap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.BtnCHap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCHap.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCHap.Image = CType(resources.GetObject("BtnCHap.Image"), System.Drawing.Image)
        Me.BtnCHap.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BtnCHap.Location = New System.Drawing.Point(100, 5)
        Me.BtnCHap.Name = "BtnCHap"
        Me.BtnCHap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCHap.Size = New System.Drawing.Size(71, 39)
        Me.BtnCHap.TabIndex = 56824
        Me.BtnCHap.Text = "  چاپ"
        Me.BtnCHap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnCHap.UseCompatibleTextRendering = True
        Me.BtnCHap.UseVisualStyleBackColor = False
        '
        'Chk_BainReshteh
        '
        Me.Chk_BainReshteh.AutoSize = True
        Me.Chk_BainReshteh.EnterToTab = False
        Me.Chk_BainReshteh.Location = New System.Drawing.Point(661, 13)
        Me.Chk_BainReshteh.Name = "Chk_BainReshteh"
        Me.Chk_BainReshteh.Size = New System.Drawing.Size(148, 22)
        Me.Chk_BainReshteh.TabIndex = 56819
        Me.Chk_BainReshteh.Text = "جستجوازاول فیلد"
        Me.Chk_BainReshteh.UseVisualStyleBackColor = True
        '
        'MyCombobox2
        '
        Me.MyCombobox2.BackColor = System.Drawing.SystemColors.Window
        Me.MyCombobox2.DisplayMember = "TBBank_Shobeh.Shobeh"
        Me.MyCombobox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyCombobox2.EnterToTab = False
        Me.MyCombobox2.Font = New System.Drawing.Font("Tornado Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCombobox2.FormattingEnabled = True
        Me.MyCombobox2.Location = New System.Drawing.Point(540, 11)
        Me.MyCombobox2.Name = "MyCombobox2"
        Me.MyCombobox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyCombobox2.Size = New System.Drawing.Size(117, 26)
        Me.MyCombobox2.TabIndex = 56816
        Me.MyCombobox2.ValueMember = "TBBank_Shobeh.Shobeh"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_Search.ConDefKey = False
        Me.txt_Search.Dec_number = False
        Me.txt_Search.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_Search.EnterToTab = False
        Me.txt_Search.FarsiLanguage = True
        Me.txt_Search.ForeColor = System.Drawing.Color.Navy
        Me.txt_Search.FormatNumber = False
        Me.txt_Search.IsFromated = False
        Me.txt_Search.KeyStringDown = Nothing
        Me.txt_Search.LimitTONumber = False
        Me.txt_Search.Location = New System.Drawing.Point(355, 11)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.NormalValue = 0.0R
        Me.txt_Search.ShowRial = False
        Me.txt_Search.ShowToolTip = False
        Me.txt_Search.Size = New System.Drawing.Size(185, 26)
        Me.txt_Search.SSS = False
        Me.txt_Search.TabIndex = 47
        Me.txt_Search.ThousandSeparator = False
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.CustomGrid1)
        Me.SplitContainer3.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txt_dskKar)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txt_torrolor)
        Me.SplitContainer3.Panel2.Controls.Add(Me.MyCombobox3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.MyCombobox1)
        Me.SplitContainer3.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer3.Size = New System.Drawing.Size(890, 435)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 0
        '
        'CustomGrid1
        '
        Me.CustomGrid1.AllowUserToAddRows = False
        Me.CustomGrid1.AllowUserToDeleteRows = False
        Me.CustomGrid1.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomGrid1.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomGrid1.EnableHeadersVisualStyles = False
        Me.CustomGrid1.GridColor = System.Drawing.SystemColors.Control
        Me.CustomGrid1.Location = New System.Drawing.Point(0, 0)
        Me.CustomGrid1.MultiSelect = False
        Me.CustomGrid1.Name = "CustomGrid1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CustomGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToFirstHeader
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Green
        Me.CustomGrid1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.CustomGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomGrid1.ShowCellErrors = False
        Me.CustomGrid1.Size = New System.Drawing.Size(25, 435)
        Me.CustomGrid1.TabIndex = 56821
        Me.CustomGrid1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CausesValidation = False
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(861, 435)
        Me.DataGridView1.TabIndex = 56787
        Me.DataGridView1.VirtualMode = True
        '
        'txt_dskKar
        '
        Me.txt_dskKar.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_dskKar.ConDefKey = False
        Me.txt_dskKar.Dec_number = False
        Me.txt_dskKar.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_dskKar.EnterToTab = True
        Me.txt_dskKar.FarsiLanguage = True
        Me.txt_dskKar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_dskKar.ForeColor = System.Drawing.Color.Navy
        Me.txt_dskKar.FormatNumber = False
        Me.txt_dskKar.IsFromated = False
        Me.txt_dskKar.KeyStringDown = Nothing
        Me.txt_dskKar.LimitTONumber = False
        Me.txt_dskKar.Location = New System.Drawing.Point(251, 267)
        Me.txt_dskKar.MaxLength = 10
        Me.txt_dskKar.Multiline = True
        Me.txt_dskKar.Name = "txt_dskKar"
        Me.txt_dskKar.NormalValue = 0.0R
        Me.txt_dskKar.ReadOnly = True
        Me.txt_dskKar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_dskKar.ShowRial = False
        Me.txt_dskKar.ShowToolTip = False
        Me.txt_dskKar.Size = New System.Drawing.Size(112, 32)
        Me.txt_dskKar.SSS = False
        Me.txt_dskKar.TabIndex = 56825
        Me.txt_dskKar.Text = "dskkar90.txt"
        Me.txt_dskKar.ThousandSeparator = False
        Me.txt_dskKar.Visible = False
        '
        'txt_torrolor
        '
        Me.txt_torrolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_torrolor.ConDefKey = False
        Me.txt_torrolor.Dec_number = False
        Me.txt_torrolor.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_torrolor.EnterToTab = True
        Me.txt_torrolor.FarsiLanguage = True
        Me.txt_torrolor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_torrolor.ForeColor = System.Drawing.Color.Navy
        Me.txt_torrolor.FormatNumber = False
        Me.txt_torrolor.IsFromated = False
        Me.txt_torrolor.KeyStringDown = Nothing
        Me.txt_torrolor.LimitTONumber = False
        Me.txt_torrolor.Location = New System.Drawing.Point(118, 253)
        Me.txt_torrolor.MaxLength = 10
        Me.txt_torrolor.Multiline = True
        Me.txt_torrolor.Name = "txt_torrolor"
        Me.txt_torrolor.NormalValue = 0.0R
        Me.txt_torrolor.ReadOnly = True
        Me.txt_torrolor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_torrolor.ShowRial = False
        Me.txt_torrolor.ShowToolTip = False
        Me.txt_torrolor.Size = New System.Drawing.Size(127, 32)
        Me.txt_torrolor.SSS = False
        Me.txt_torrolor.TabIndex = 56826
        Me.txt_torrolor.Text = "torrolor90.txt"
        Me.txt_torrolor.ThousandSeparator = False
        Me.txt_torrolor.Visible = False
        '
        'MyCombobox3
        '
        Me.MyCombobox3.BackColor = System.Drawing.SystemColors.Window
        Me.MyCombobox3.DisplayMember = "TBBank_Shobeh.Shobeh"
        Me.MyCombobox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyCombobox3.EnterToTab = False
        Me.MyCombobox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MyCombobox3.FormattingEnabled = True
        Me.MyCombobox3.Location = New System.Drawing.Point(48, 143)
        Me.MyCombobox3.Name = "MyCombobox3"
        Me.MyCombobox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyCombobox3.Size = New System.Drawing.Size(181, 22)
        Me.MyCombobox3.TabIndex = 56815
        Me.MyCombobox3.ValueMember = "TBBank_Shobeh.Shobeh"
        '
        'MyCombobox1
        '
        Me.MyCombobox1.BackColor = System.Drawing.SystemColors.Window
        Me.MyCombobox1.DisplayMember = "TBBank_Shobeh.Shobeh"
        Me.MyCombobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyCombobox1.EnterToTab = False
        Me.MyCombobox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MyCombobox1.FormattingEnabled = True
        Me.MyCombobox1.Location = New System.Drawing.Point(53, 187)
        Me.MyCombobox1.Name = "MyCombobox1"
        Me.MyCombobox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyCombobox1.Size = New System.Drawing.Size(176, 22)
        Me.MyCombobox1.TabIndex = 56819
        Me.MyCombobox1.ValueMember = "TBBank_Shobeh.Shobeh"
        '
        'Btn_mohasebh
        '
        Me.Btn_mohasebh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_mohasebh.Enabled = False
        Me.Btn_mohasebh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Btn_mohasebh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_mohasebh.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_mohasebh.Location = New System.Drawing.Point(540, 13)
        Me.Btn_mohasebh.Name = "Btn_mohasebh"
        Me.Btn_mohasebh.Size = New System.Drawing.Size(64, 34)
        Me.Btn_mohasebh.TabIndex = 56834
        Me.Btn_mohasebh.Text = "جمع "
        Me.Btn_mohasebh.UseCompatibleTextRendering = True
        '
        'btn_filename
        '
        Me.btn_filename.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_filename.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btn_filename.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_filename.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_filename.Location = New System.Drawing.Point(3, 13)
        Me.btn_filename.Name = "btn_filename"
        Me.btn_filename.Size = New System.Drawing.Size(148, 34)
        Me.btn_filename.TabIndex = 56833
        Me.btn_filename.UseCompatibleTextRendering = True
        '
        'lbl_tedad
        '
        Me.lbl_tedad.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tedad.Location = New System.Drawing.Point(273, 17)
        Me.lbl_tedad.Name = "lbl_tedad"
        Me.lbl_tedad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_tedad.Size = New System.Drawing.Size(64, 27)
        Me.lbl_tedad.TabIndex = 56832
        Me.lbl_tedad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(151, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 18)
        Me.Label2.TabIndex = 56831
        Me.Label2.Text = "نام فایل"
        '
        'btn_run_Update
        '
        Me.btn_run_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_run_Update.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btn_run_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_run_Update.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_run_Update.Image = My.Resources.Resources.OpenFoxData1
        Me.btn_run_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_run_Update.Location = New System.Drawing.Point(741, 13)
        Me.btn_run_Update.Name = "btn_run_Update"
        Me.btn_run_Update.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_run_Update.Size = New System.Drawing.Size(141, 34)
        Me.btn_run_Update.TabIndex = 9
        Me.btn_run_Update.Text = "  خواندن فایل بیمه"
        Me.btn_run_Update.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_run_Update.UseCompatibleTextRendering = True
        Me.btn_run_Update.UseVisualStyleBackColor = True
        '
        'btn_ins
        '
        Me.btn_ins.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ins.Enabled = False
        Me.btn_ins.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btn_ins.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ins.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ins.Location = New System.Drawing.Point(483, 13)
        Me.btn_ins.Name = "btn_ins"
        Me.btn_ins.Size = New System.Drawing.Size(45, 34)
        Me.btn_ins.TabIndex = 56830
        Me.btn_ins.Text = "درج"
        Me.btn_ins.UseCompatibleTextRendering = True
        '
        'btn_delete
        '
        Me.btn_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_delete.Enabled = False
        Me.btn_delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btn_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_delete.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete.Location = New System.Drawing.Point(380, 13)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(45, 34)
        Me.btn_delete.TabIndex = 56829
        Me.btn_delete.Text = "حذف"
        Me.btn_delete.UseCompatibleTextRendering = True
        '
        'btn_edit
        '
        Me.btn_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit.Enabled = False
        Me.btn_edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btn_edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_edit.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit.Location = New System.Drawing.Point(425, 13)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(58, 34)
        Me.btn_edit.TabIndex = 56828
        Me.btn_edit.Text = "ويرايش"
        Me.btn_edit.UseCompatibleTextRendering = True
        '
        'BtnSaveDOSDBFFile
        '
        Me.BtnSaveDOSDBFFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSaveDOSDBFFile.Enabled = False
        Me.BtnSaveDOSDBFFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.BtnSaveDOSDBFFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveDOSDBFFile.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveDOSDBFFile.Image = My.Resources.Resources.Floppy2
        Me.BtnSaveDOSDBFFile.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BtnSaveDOSDBFFile.Location = New System.Drawing.Point(623, 13)
        Me.BtnSaveDOSDBFFile.Name = "BtnSaveDOSDBFFile"
        Me.BtnSaveDOSDBFFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveDOSDBFFile.Size = New System.Drawing.Size(118, 34)
        Me.BtnSaveDOSDBFFile.TabIndex = 56823
        Me.BtnSaveDOSDBFFile.Text = "  ذخیره  فایل "
        Me.BtnSaveDOSDBFFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSaveDOSDBFFile.UseCompatibleTextRendering = True
        Me.BtnSaveDOSDBFFile.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(337, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 56821
        Me.Label1.Text = "ردیف"
        '
        'lbl_id
        '
        Me.lbl_id.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id.Location = New System.Drawing.Point(214, 17)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_id.Size = New System.Drawing.Size(53, 27)
        Me.lbl_id.TabIndex = 56820
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "TXT  Files (*.txt)|*.txt|CSV Files (*.csv)|*.csv|DAT Files (*.dat)|*.dat"
        '
        'DS_DBFDSKAR1
        '
        Me.DS_DBFDSKAR1.DataSetName = "DS_DBFDSKAR"
        Me.DS_DBFDSKAR1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frmDBFedit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(890, 568)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Tornado Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDBFedit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ویرایش فایل بیمه"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.CustomGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_DBFDSKAR1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
