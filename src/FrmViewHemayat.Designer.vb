<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViewHemayat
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
        Me.btn_exit = New System.Windows.Forms.Button
        Me.txt_Hemayat = New Namvar.Ctrl.MyToolTipFormatText
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'btn_exit
        '
        Me.btn_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_exit.Location = New System.Drawing.Point(186, 340)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(76, 30)
        Me.btn_exit.TabIndex = 328
        Me.btn_exit.Text = "بازگشت"
        Me.btn_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btn_exit.UseCompatibleTextRendering = True
        '
        'txt_Hemayat
        '
        Me.txt_Hemayat.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_Hemayat.ConDefKey = False
        Me.txt_Hemayat.Dec_number = False
        Me.txt_Hemayat.decimailValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_Hemayat.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_Hemayat.EnterToTab = False
        Me.txt_Hemayat.FarsiLanguage = True
        Me.txt_Hemayat.ForeColor = System.Drawing.Color.Navy
        Me.txt_Hemayat.FormatNumber = False
        Me.txt_Hemayat.IsFromated = False
        Me.txt_Hemayat.KeyStringDown = Nothing
        Me.txt_Hemayat.LimitTONumber = False
        Me.txt_Hemayat.Location = New System.Drawing.Point(0, 0)
        Me.txt_Hemayat.Multiline = True
        Me.txt_Hemayat.Name = "txt_Hemayat"
        Me.txt_Hemayat.NormalValue = 0
        Me.txt_Hemayat.ShowRial = False
        Me.txt_Hemayat.ShowToolTip = False
        Me.txt_Hemayat.Size = New System.Drawing.Size(463, 250)
        Me.txt_Hemayat.SSS = False
        Me.txt_Hemayat.TabIndex = 329
        Me.txt_Hemayat.Text = "در صورت مفید بودن برنامه"
        Me.txt_Hemayat.ThousandSeparator = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 284)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(245, 19)
        Me.LinkLabel1.TabIndex = 330
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "https://eitaa.com/SampleAuthor"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(11, 310)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(203, 19)
        Me.LinkLabel2.TabIndex = 331
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "https//t.me/SampleAuthor"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(11, 257)
        Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(216, 19)
        Me.LinkLabel3.TabIndex = 332
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "author@mail.example"
        '
        'FrmViewHemayat
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(463, 375)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.txt_Hemayat)
        Me.Controls.Add(Me.btn_exit)
        Me.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmViewHemayat"
        Me.Opacity = 0.98
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تماس با نویسنده"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents txt_Hemayat As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
End Class
