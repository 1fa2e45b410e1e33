<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVewSumDSW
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SUM_DSW_DD = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_ROOZ = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_MAZ = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_MAH = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_MASH = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_TOTL = New Namvar.Ctrl.MyToolTipFormatText()
        Me.SUM_DSW_BIME = New Namvar.Ctrl.MyToolTipFormatText()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SUM_DSW_DD
        '
        Me.SUM_DSW_DD.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_DD.Location = New System.Drawing.Point(12, 9)
        Me.SUM_DSW_DD.MaxLength = 12
        Me.SUM_DSW_DD.Name = "SUM_DSW_DD"
        Me.SUM_DSW_DD.NormalValue = 0.0R
        Me.SUM_DSW_DD.ReadOnly = True
        Me.SUM_DSW_DD.ShowRial = False
        Me.SUM_DSW_DD.ShowToolTip = True
        Me.SUM_DSW_DD.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_DD.SSS = True
        Me.SUM_DSW_DD.TabIndex = 327
        Me.SUM_DSW_DD.ThousandSeparator = False
        '
        'SUM_DSW_ROOZ
        '
        Me.SUM_DSW_ROOZ.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_ROOZ.Location = New System.Drawing.Point(12, 41)
        Me.SUM_DSW_ROOZ.MaxLength = 12
        Me.SUM_DSW_ROOZ.Name = "SUM_DSW_ROOZ"
        Me.SUM_DSW_ROOZ.NormalValue = 0.0R
        Me.SUM_DSW_ROOZ.ReadOnly = True
        Me.SUM_DSW_ROOZ.ShowRial = True
        Me.SUM_DSW_ROOZ.ShowToolTip = True
        Me.SUM_DSW_ROOZ.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_ROOZ.SSS = True
        Me.SUM_DSW_ROOZ.TabIndex = 326
        Me.SUM_DSW_ROOZ.ThousandSeparator = False
        '
        'SUM_DSW_MAZ
        '
        Me.SUM_DSW_MAZ.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_MAZ.Location = New System.Drawing.Point(12, 74)
        Me.SUM_DSW_MAZ.MaxLength = 12
        Me.SUM_DSW_MAZ.Name = "SUM_DSW_MAZ"
        Me.SUM_DSW_MAZ.NormalValue = 0.0R
        Me.SUM_DSW_MAZ.ReadOnly = True
        Me.SUM_DSW_MAZ.ShowRial = True
        Me.SUM_DSW_MAZ.ShowToolTip = True
        Me.SUM_DSW_MAZ.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_MAZ.SSS = True
        Me.SUM_DSW_MAZ.TabIndex = 325
        Me.SUM_DSW_MAZ.ThousandSeparator = False
        '
        'SUM_DSW_MAH
        '
        Me.SUM_DSW_MAH.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_MAH.Location = New System.Drawing.Point(12, 107)
        Me.SUM_DSW_MAH.MaxLength = 12
        Me.SUM_DSW_MAH.Name = "SUM_DSW_MAH"
        Me.SUM_DSW_MAH.NormalValue = 0.0R
        Me.SUM_DSW_MAH.ReadOnly = True
        Me.SUM_DSW_MAH.ShowRial = True
        Me.SUM_DSW_MAH.ShowToolTip = True
        Me.SUM_DSW_MAH.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_MAH.SSS = True
        Me.SUM_DSW_MAH.TabIndex = 324
        Me.SUM_DSW_MAH.ThousandSeparator = False
        '
        'SUM_DSW_MASH
        '
        Me.SUM_DSW_MASH.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_MASH.Location = New System.Drawing.Point(12, 140)
        Me.SUM_DSW_MASH.MaxLength = 12
        Me.SUM_DSW_MASH.Name = "SUM_DSW_MASH"
        Me.SUM_DSW_MASH.NormalValue = 0.0R
        Me.SUM_DSW_MASH.ReadOnly = True
        Me.SUM_DSW_MASH.ShowRial = True
        Me.SUM_DSW_MASH.ShowToolTip = True
        Me.SUM_DSW_MASH.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_MASH.SSS = True
        Me.SUM_DSW_MASH.TabIndex = 323
        Me.SUM_DSW_MASH.ThousandSeparator = False
        '
        'SUM_DSW_TOTL
        '
        Me.SUM_DSW_TOTL.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_TOTL.Location = New System.Drawing.Point(12, 173)
        Me.SUM_DSW_TOTL.MaxLength = 12
        Me.SUM_DSW_TOTL.Name = "SUM_DSW_TOTL"
        Me.SUM_DSW_TOTL.NormalValue = 0.0R
        Me.SUM_DSW_TOTL.ReadOnly = True
        Me.SUM_DSW_TOTL.ShowRial = True
        Me.SUM_DSW_TOTL.ShowToolTip = True
        Me.SUM_DSW_TOTL.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_TOTL.SSS = True
        Me.SUM_DSW_TOTL.TabIndex = 322
        Me.SUM_DSW_TOTL.ThousandSeparator = False
        '
        'SUM_DSW_BIME
        '
        Me.SUM_DSW_BIME.BackColor = System.Drawing.Color.MediumSeaGreen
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
        Me.SUM_DSW_BIME.Location = New System.Drawing.Point(12, 206)
        Me.SUM_DSW_BIME.MaxLength = 12
        Me.SUM_DSW_BIME.Name = "SUM_DSW_BIME"
        Me.SUM_DSW_BIME.NormalValue = 0.0R
        Me.SUM_DSW_BIME.ReadOnly = True
        Me.SUM_DSW_BIME.ShowRial = True
        Me.SUM_DSW_BIME.ShowToolTip = True
        Me.SUM_DSW_BIME.Size = New System.Drawing.Size(165, 32)
        Me.SUM_DSW_BIME.SSS = True
        Me.SUM_DSW_BIME.TabIndex = 321
        Me.SUM_DSW_BIME.ThousandSeparator = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label39.Location = New System.Drawing.Point(183, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 19)
        Me.Label39.TabIndex = 320
        Me.Label39.Text = "DSW_BIME"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label38.Location = New System.Drawing.Point(183, 176)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(92, 19)
        Me.Label38.TabIndex = 319
        Me.Label38.Text = "DSW_TOTL"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label37.Location = New System.Drawing.Point(183, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 19)
        Me.Label37.TabIndex = 318
        Me.Label37.Text = "DSW_MAZ"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label36.Location = New System.Drawing.Point(183, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 19)
        Me.Label36.TabIndex = 317
        Me.Label36.Text = "DSW_MASH"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label35.Location = New System.Drawing.Point(183, 110)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 19)
        Me.Label35.TabIndex = 316
        Me.Label35.Text = "DSW_MAH"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label34.Location = New System.Drawing.Point(183, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(74, 19)
        Me.Label34.TabIndex = 315
        Me.Label34.Text = "DSW_DD"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.Location = New System.Drawing.Point(183, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 19)
        Me.Label33.TabIndex = 314
        Me.Label33.Text = "DSW_ROOZ"
        '
        'btn_exit
        '
        Me.btn_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_exit.Location = New System.Drawing.Point(90, 244)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(76, 30)
        Me.btn_exit.TabIndex = 328
        Me.btn_exit.Text = "بازگشت"
        Me.btn_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btn_exit.UseCompatibleTextRendering = True
        '
        'FormVewSumDSW
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(288, 286)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.SUM_DSW_DD)
        Me.Controls.Add(Me.SUM_DSW_ROOZ)
        Me.Controls.Add(Me.SUM_DSW_MAZ)
        Me.Controls.Add(Me.SUM_DSW_MAH)
        Me.Controls.Add(Me.SUM_DSW_MASH)
        Me.Controls.Add(Me.SUM_DSW_TOTL)
        Me.Controls.Add(Me.SUM_DSW_BIME)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormVewSumDSW"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormAboutMe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SUM_DSW_DD As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_ROOZ As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_MAZ As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_MAH As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_MASH As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_TOTL As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents SUM_DSW_BIME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btn_exit As System.Windows.Forms.Button
End Class
