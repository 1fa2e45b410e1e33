<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReadDBF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btn_exit As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.msk_code_hesabdari = New Namvar.Ctrl.MyToolTipFormatText
        Me.btn_exit = New System.Windows.Forms.Button
        Me.btn_run_Update = New System.Windows.Forms.Button
        Me.MyCombobox3 = New Namvar.Ctrl.MyCombobox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.MyCombobox1 = New Namvar.Ctrl.MyCombobox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CustomGrid1 = New System.Windows.Forms.DataGridView
        Me.Button3 = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.btnExcel = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.BtnReadTable = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.txtCSVFilePath = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RB_BMI = New System.Windows.Forms.RadioButton
        Me.RB_Dskar = New System.Windows.Forms.RadioButton
        Me.RB_torrolor = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.MyCheckBox1 = New Namvar.Ctrl.MyCheckBox
        Me.DS_DBFDSKAR1 = New DS_DBFDSKAR
        Me.Sql_da = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlCnn = New System.Data.SqlClient.SqlConnection
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DS_DBFDSKAR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'msk_code_hesabdari
        '
        Me.msk_code_hesabdari.ConDefKey = False
        Me.msk_code_hesabdari.Dec_number = False
        Me.msk_code_hesabdari.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.msk_code_hesabdari.EnterToTab = False
        Me.msk_code_hesabdari.FarsiLanguage = True
        Me.msk_code_hesabdari.FormatNumber = True
        Me.msk_code_hesabdari.IsFromated = False
        Me.msk_code_hesabdari.KeyStringDown = Nothing
        Me.msk_code_hesabdari.LimitTONumber = True
        Me.msk_code_hesabdari.Location = New System.Drawing.Point(504, 7)
        Me.msk_code_hesabdari.MaxLength = 3
        Me.msk_code_hesabdari.Name = "msk_code_hesabdari"
        Me.msk_code_hesabdari.NormalValue = 0.0R
        Me.msk_code_hesabdari.ShowRial = False
        Me.msk_code_hesabdari.ShowToolTip = False
        Me.msk_code_hesabdari.Size = New System.Drawing.Size(30, 20)
        Me.msk_code_hesabdari.SSS = False
        Me.msk_code_hesabdari.TabIndex = 27
        Me.msk_code_hesabdari.ThousandSeparator = False
        '
        'btn_exit
        '
        Me.btn_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_exit.Location = New System.Drawing.Point(8, 18)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(76, 27)
        Me.btn_exit.TabIndex = 9
        Me.btn_exit.Text = "بازگشت"
        Me.btn_exit.UseCompatibleTextRendering = True
        Me.btn_exit.UseVisualStyleBackColor = False
        '
        'btn_run_Update
        '
        Me.btn_run_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_run_Update.Location = New System.Drawing.Point(705, 18)
        Me.btn_run_Update.Name = "btn_run_Update"
        Me.btn_run_Update.Size = New System.Drawing.Size(79, 27)
        Me.btn_run_Update.TabIndex = 8
        Me.btn_run_Update.Text = "dbf خواندن"
        Me.btn_run_Update.UseCompatibleTextRendering = True
        '
        'MyCombobox3
        '
        Me.MyCombobox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.MyCombobox3.DisplayMember = "TBBank_Shobeh.Shobeh"
        Me.MyCombobox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyCombobox3.EnterToTab = False
        Me.MyCombobox3.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MyCombobox3.FormattingEnabled = True
        Me.MyCombobox3.Location = New System.Drawing.Point(137, 322)
        Me.MyCombobox3.Name = "MyCombobox3"
        Me.MyCombobox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyCombobox3.Size = New System.Drawing.Size(93, 22)
        Me.MyCombobox3.TabIndex = 56814
        Me.MyCombobox3.ValueMember = "TBBank_Shobeh.Shobeh"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(524, 426)
        Me.DataGridView1.TabIndex = 56786
        Me.DataGridView1.VirtualMode = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(572, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(54, 27)
        Me.Button1.TabIndex = 56817
        Me.Button1.Text = "WIN"
        Me.Button1.UseCompatibleTextRendering = True
        '
        'MyCombobox1
        '
        Me.MyCombobox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.MyCombobox1.DisplayMember = "TBBank_Shobeh.Shobeh"
        Me.MyCombobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyCombobox1.EnterToTab = False
        Me.MyCombobox1.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MyCombobox1.FormattingEnabled = True
        Me.MyCombobox1.Location = New System.Drawing.Point(150, 369)
        Me.MyCombobox1.Name = "MyCombobox1"
        Me.MyCombobox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyCombobox1.Size = New System.Drawing.Size(93, 22)
        Me.MyCombobox1.TabIndex = 56818
        Me.MyCombobox1.ValueMember = "TBBank_Shobeh.Shobeh"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(712, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(69, 27)
        Me.Button2.TabIndex = 56819
        Me.Button2.Text = "DBF ایجاد"
        Me.Button2.UseCompatibleTextRendering = True
        '
        'CustomGrid1
        '
        Me.CustomGrid1.AllowUserToAddRows = False
        Me.CustomGrid1.AllowUserToDeleteRows = False
        Me.CustomGrid1.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.CustomGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomGrid1.DefaultCellStyle = DataGridViewCellStyle5
        Me.CustomGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomGrid1.EnableHeadersVisualStyles = False
        Me.CustomGrid1.GridColor = System.Drawing.SystemColors.Control
        Me.CustomGrid1.Location = New System.Drawing.Point(0, 0)
        Me.CustomGrid1.MultiSelect = False
        Me.CustomGrid1.Name = "CustomGrid1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.CustomGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToFirstHeader
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Green
        Me.CustomGrid1.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.CustomGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomGrid1.ShowCellErrors = False
        Me.CustomGrid1.Size = New System.Drawing.Size(264, 426)
        Me.CustomGrid1.TabIndex = 56820
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(522, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 27)
        Me.Button3.TabIndex = 56821
        Me.Button3.Text = "DOS"
        Me.Button3.UseCompatibleTextRendering = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 574)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 56822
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnExcel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button12)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BtnReadTable)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtCSVFilePath)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.MyCheckBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btn_run_Update)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btn_exit)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer2.Size = New System.Drawing.Size(792, 545)
        Me.SplitContainer2.SplitterDistance = 426
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.CustomGrid1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.MyCombobox3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.MyCombobox1)
        Me.SplitContainer3.Size = New System.Drawing.Size(792, 426)
        Me.SplitContainer3.SplitterDistance = 264
        Me.SplitContainer3.TabIndex = 0
        '
        'btnExcel
        '
        Me.btnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcel.Location = New System.Drawing.Point(405, 18)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(46, 27)
        Me.btnExcel.TabIndex = 56835
        Me.btnExcel.Text = "Excel"
        Me.btnExcel.UseCompatibleTextRendering = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(418, 60)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(71, 27)
        Me.Button12.TabIndex = 56834
        Me.Button12.Text = "TXT ایجاد"
        Me.Button12.UseCompatibleTextRendering = True
        '
        'BtnReadTable
        '
        Me.BtnReadTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReadTable.Location = New System.Drawing.Point(489, 60)
        Me.BtnReadTable.Name = "BtnReadTable"
        Me.BtnReadTable.Size = New System.Drawing.Size(87, 27)
        Me.BtnReadTable.TabIndex = 56833
        Me.BtnReadTable.Text = "خواندن جدول"
        Me.BtnReadTable.UseCompatibleTextRendering = True
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(334, 60)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 27)
        Me.Button11.TabIndex = 56832
        Me.Button11.Text = "R SET"
        Me.Button11.UseCompatibleTextRendering = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(276, 60)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 27)
        Me.Button10.TabIndex = 56831
        Me.Button10.Text = "W SET"
        Me.Button10.UseCompatibleTextRendering = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(221, 60)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 27)
        Me.Button9.TabIndex = 56830
        Me.Button9.Text = "R Stru"
        Me.Button9.UseCompatibleTextRendering = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(161, 60)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(60, 27)
        Me.Button8.TabIndex = 56829
        Me.Button8.Text = "W Stru"
        Me.Button8.UseCompatibleTextRendering = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(576, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(65, 27)
        Me.Button7.TabIndex = 56828
        Me.Button7.Text = "SQL ایجاد"
        Me.Button7.UseCompatibleTextRendering = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(632, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 27)
        Me.Button5.TabIndex = 56828
        Me.Button5.Text = "txt خواندن"
        Me.Button5.UseCompatibleTextRendering = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(641, 60)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(71, 27)
        Me.Button6.TabIndex = 56827
        Me.Button6.Text = "TXT ایجاد"
        Me.Button6.UseCompatibleTextRendering = True
        '
        'txtCSVFilePath
        '
        Me.txtCSVFilePath.BackColor = System.Drawing.SystemColors.Info
        Me.txtCSVFilePath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtCSVFilePath.Location = New System.Drawing.Point(11, 60)
        Me.txtCSVFilePath.Multiline = True
        Me.txtCSVFilePath.Name = "txtCSVFilePath"
        Me.txtCSVFilePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCSVFilePath.Size = New System.Drawing.Size(144, 26)
        Me.txtCSVFilePath.TabIndex = 56825
        Me.txtCSVFilePath.Text = "D:\bimeh\Test.txt"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB_BMI)
        Me.GroupBox1.Controls.Add(Me.RB_Dskar)
        Me.GroupBox1.Controls.Add(Me.RB_torrolor)
        Me.GroupBox1.Location = New System.Drawing.Point(165, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 41)
        Me.GroupBox1.TabIndex = 56824
        Me.GroupBox1.TabStop = False
        '
        'RB_BMI
        '
        Me.RB_BMI.AutoSize = True
        Me.RB_BMI.Location = New System.Drawing.Point(157, 12)
        Me.RB_BMI.Name = "RB_BMI"
        Me.RB_BMI.Size = New System.Drawing.Size(73, 18)
        Me.RB_BMI.TabIndex = 2
        Me.RB_BMI.Text = "بانک ملی"
        Me.RB_BMI.UseVisualStyleBackColor = True
        '
        'RB_Dskar
        '
        Me.RB_Dskar.AutoSize = True
        Me.RB_Dskar.Location = New System.Drawing.Point(6, 12)
        Me.RB_Dskar.Name = "RB_Dskar"
        Me.RB_Dskar.Size = New System.Drawing.Size(59, 18)
        Me.RB_Dskar.TabIndex = 1
        Me.RB_Dskar.Text = "کارفرما"
        Me.RB_Dskar.UseVisualStyleBackColor = True
        '
        'RB_torrolor
        '
        Me.RB_torrolor.AutoSize = True
        Me.RB_torrolor.Checked = True
        Me.RB_torrolor.Location = New System.Drawing.Point(71, 12)
        Me.RB_torrolor.Name = "RB_torrolor"
        Me.RB_torrolor.Size = New System.Drawing.Size(79, 18)
        Me.RB_torrolor.TabIndex = 0
        Me.RB_torrolor.TabStop = True
        Me.RB_torrolor.Text = "بیمه گزاران"
        Me.RB_torrolor.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(453, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(69, 27)
        Me.Button4.TabIndex = 56823
        Me.Button4.Text = "فایل بیمه"
        Me.Button4.UseCompatibleTextRendering = True
        '
        'MyCheckBox1
        '
        Me.MyCheckBox1.AutoSize = True
        Me.MyCheckBox1.EnterToTab = False
        Me.MyCheckBox1.Location = New System.Drawing.Point(91, 23)
        Me.MyCheckBox1.Name = "MyCheckBox1"
        Me.MyCheckBox1.Size = New System.Drawing.Size(76, 18)
        Me.MyCheckBox1.TabIndex = 56822
        Me.MyCheckBox1.Text = "همه فیلها"
        Me.MyCheckBox1.UseVisualStyleBackColor = True
        '
        'DS_DBFDSKAR1
        '
        Me.DS_DBFDSKAR1.DataSetName = "DS_DBFDSKAR"
        Me.DS_DBFDSKAR1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sql_da
        '
        Me.Sql_da.SelectCommand = Me.SqlCommand6
        Me.Sql_da.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("FAMILY", "FAMILY"), New System.Data.Common.DataColumnMapping("K_JENS", "K_JENS"), New System.Data.Common.DataColumnMapping("M_SODUR", "M_SODUR"), New System.Data.Common.DataColumnMapping("NAME", "NAME"), New System.Data.Common.DataColumnMapping("N_PEDAR", "N_PEDAR"), New System.Data.Common.DataColumnMapping("POST", "POST"), New System.Data.Common.DataColumnMapping("ROZ_KAR_KA", "ROZ_KAR_KA"), New System.Data.Common.DataColumnMapping("TAT", "TAT"), New System.Data.Common.DataColumnMapping("SH_SH", "SH_SH"), New System.Data.Common.DataColumnMapping("PERNATCOD", "PERNATCOD"), New System.Data.Common.DataColumnMapping("JOB_COD", "JOB_COD"), New System.Data.Common.DataColumnMapping("HKODE", "HKODE"), New System.Data.Common.DataColumnMapping("HMABL", "HMABL"), New System.Data.Common.DataColumnMapping("HMAH", "HMAH"), New System.Data.Common.DataColumnMapping("HNOE_ES", "HNOE_ES"), New System.Data.Common.DataColumnMapping("HSAL", "HSAL"), New System.Data.Common.DataColumnMapping("EMABL", "EMABL"), New System.Data.Common.DataColumnMapping("JMABL", "JMABL"), New System.Data.Common.DataColumnMapping("TAHOL", "TAHOL"), New System.Data.Common.DataColumnMapping("bimeh_code", "bimeh_code"), New System.Data.Common.DataColumnMapping("account_code", "account_code"), New System.Data.Common.DataColumnMapping("PAYEH", "PAYEH"), New System.Data.Common.DataColumnMapping("TABAGHEH", "TABAGHEH"), New System.Data.Common.DataColumnMapping("GORUH", "GORUH"), New System.Data.Common.DataColumnMapping("COD_JENS", "COD_JENS"), New System.Data.Common.DataColumnMapping("isinlist", "isinlist")})})
        '
        'SqlCommand6
        '
        Me.SqlCommand6.CommandText = "SELECT     MAN_701" & vbCrLf & "FROM         PersonalInfo"
        Me.SqlCommand6.Connection = Me.SqlCnn
        '
        'SqlCnn
        '
        Me.SqlCnn.ConnectionString = "Data Source=172.16.19.19;Initial Catalog=hog;Persist Security Info=True;User ID=<user>;Password=<password>"
        Me.SqlCnn.FireInfoMessageEventOnUserErrors = False
        '
        'FrmReadDBF
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(792, 574)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Tornado Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FrmReadDBF"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تبدیل فایل بیمه"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DS_DBFDSKAR1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HognameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TadilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KosouratDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MashmoulDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SahmkarfarmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MazyagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TadilgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KosouratgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyCombobox3 As Namvar.Ctrl.MyCombobox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MyCombobox1 As Namvar.Ctrl.MyCombobox
    Friend WithEvents Button2 As System.Windows.Forms.Button

    Friend WithEvents CustomGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents MyCheckBox1 As Namvar.Ctrl.MyCheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btn_run_Update As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents msk_code_hesabdari As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Dskar As System.Windows.Forms.RadioButton
    Friend WithEvents RB_torrolor As System.Windows.Forms.RadioButton
    Friend WithEvents txtCSVFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DS_DBFDSKAR1 As DS_DBFDSKAR
    Friend WithEvents RB_BMI As System.Windows.Forms.RadioButton
    Friend WithEvents BtnReadTable As System.Windows.Forms.Button
    Friend WithEvents Sql_da As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCnn As System.Data.SqlClient.SqlConnection
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents btnExcel As System.Windows.Forms.Button
End Class
