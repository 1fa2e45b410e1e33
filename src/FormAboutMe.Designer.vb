<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAboutMe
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
        Me.components = New System.ComponentModel.Container()
        Dim CBlendOne1 As Namvar.Ctrl.cBlendItems = New Namvar.Ctrl.cBlendItems()
        Dim CBlendTwo1 As Namvar.Ctrl.cBlendItems
        Dim CFocalPoints1 As Namvar.Ctrl.cFocalPoints = New Namvar.Ctrl.cFocalPoints()
        Dim CFocalPoints2 As Namvar.Ctrl.cFocalPoints
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAboutMe))
        CBlendTwo1 = New Namvar.Ctrl.cBlendItems()
        CFocalPoints2 = New Namvar.Ctrl.cFocalPoints()
        Me.CButton1 = New Namvar.Ctrl.CButton()
        Me.CButton3 = New Namvar.Ctrl.CButton()
        Me.BlinkingLabel2 = New Namvar.Ctrl.BlinkingLabel()
        Me.SuspendLayout()
        '
        'CButton1
        '
        Me.CButton1.BackColor = System.Drawing.Color.Transparent
        With CBlendOne1
            Dim ICArray(3) As System.Drawing.Color
            ICArray(0) = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
            ICArray(1) = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
            ICArray(2) = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
            ICArray(3) = System.Drawing.Color.White
            .iColor = ICArray
        End With
        With CBlendOne1
            Dim IPArray(3) As Single
            IPArray(0) = 0
            IPArray(1) = 0.04659498!
            IPArray(2) = 0.5770609!
            IPArray(3) = 1.0!
            .iPoint = IPArray
        End With
        Me.CButton1.ColorFillBlend = CBlendOne1
        Me.CButton1.ColorFillSolid = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Corners.All = CType(7, Short)
        Me.CButton1.Corners.LowerLeft = CType(7, Short)
        Me.CButton1.Corners.LowerRight = CType(7, Short)
        Me.CButton1.Corners.UpperLeft = CType(7, Short)
        Me.CButton1.Corners.UpperRight = CType(7, Short)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.FillType = Namvar.Ctrl.CButton.eFillType.GradientOne
        Me.CButton1.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        With CFocalPoints1
            .CenterPoint = CType(resources.GetObject("CFocalPoints1.CenterPoint"), System.Drawing.PointF)
            .FocusScales = CType(resources.GetObject("CFocalPoints1.FocusScales"), System.Drawing.PointF)
        End With
        Me.CButton1.FocalPoints = CFocalPoints1
        Me.CButton1.ForeColor = System.Drawing.Color.Navy
        Me.CButton1.Image = Nothing
        Me.CButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton1.ImageIndex = 0
        Me.CButton1.ImageSize = New System.Drawing.Size(16, 16)
        Me.CButton1.Location = New System.Drawing.Point(36, 379)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Shape = Namvar.Ctrl.CButton.eShape.Rectangle
        Me.CButton1.SideImage = Nothing
        Me.CButton1.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton1.SideImageBehindText = False
        Me.CButton1.SideImageSize = New System.Drawing.Size(48, 48)
        Me.CButton1.Size = New System.Drawing.Size(101, 40)
        Me.CButton1.TabIndex = 7
        Me.CButton1.Text = "بازگشت"
        Me.CButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.CButton1.TextMargin = New System.Windows.Forms.Padding(0)
        Me.CButton1.TextShadow = System.Drawing.Color.Black
        Me.CButton1.TextShadowShow = True
        '
        'CButton3
        '
        Me.CButton3.BackColor = System.Drawing.Color.Transparent
        With CBlendTwo1
            Dim ICArray1(4) As System.Drawing.Color
            ICArray1(0) = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
            ICArray1(1) = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
            ICArray1(2) = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
            ICArray1(3) = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
            ICArray1(4) = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
            .iColor = ICArray1
        End With
        With CBlendTwo1
            Dim IPArray1(4) As Single
            IPArray1(0) = 0
            IPArray1(1) = 0.2839879!
            IPArray1(2) = 0.4108761!
            IPArray1(3) = 0.7220544!
            IPArray1(4) = 1.0!
            .iPoint = IPArray1
        End With
        Me.CButton3.ColorFillBlend = CBlendTwo1
        Me.CButton3.ColorFillSolid = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton3.Corners.All = CType(7, Short)
        Me.CButton3.Corners.LowerLeft = CType(7, Short)
        Me.CButton3.Corners.LowerRight = CType(7, Short)
        Me.CButton3.Corners.UpperLeft = CType(7, Short)
        Me.CButton3.Corners.UpperRight = CType(7, Short)
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.FillType = Namvar.Ctrl.CButton.eFillType.GradientTwo
        Me.CButton3.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        With CFocalPoints2
            .CenterPoint = CType(resources.GetObject("CFocalPoints2.CenterPoint"), System.Drawing.PointF)
            .FocusScales = CType(resources.GetObject("CFocalPoints2.FocusScales"), System.Drawing.PointF)
        End With
        Me.CButton3.FocalPoints = CFocalPoints2
        Me.CButton3.ForeColor = System.Drawing.Color.Navy
        Me.CButton3.Image = Nothing
        Me.CButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton3.ImageIndex = 0
        Me.CButton3.ImageSize = New System.Drawing.Size(16, 16)
        Me.CButton3.Location = New System.Drawing.Point(407, 379)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Shape = Namvar.Ctrl.CButton.eShape.Ellipse
        Me.CButton3.SideImage = Nothing
        Me.CButton3.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton3.SideImageBehindText = False
        Me.CButton3.SideImageSize = New System.Drawing.Size(48, 48)
        Me.CButton3.Size = New System.Drawing.Size(101, 40)
        Me.CButton3.TabIndex = 9
        Me.CButton3.Text = "تماس با من"
        Me.CButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.CButton3.TextMargin = New System.Windows.Forms.Padding(0)
        Me.CButton3.TextShadow = System.Drawing.Color.Black
        Me.CButton3.TextShadowShow = True
        '
        'BlinkingLabel2
        '
        Me.BlinkingLabel2.BackColor = System.Drawing.Color.Transparent
        Me.BlinkingLabel2.Blink = True
        Me.BlinkingLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.BlinkingLabel2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BlinkingLabel2.Font = New System.Drawing.Font("Tornado Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BlinkingLabel2.ForeColor = System.Drawing.Color.Green
        Me.BlinkingLabel2.Location = New System.Drawing.Point(220, 341)
        Me.BlinkingLabel2.Name = "BlinkingLabel2"
        Me.BlinkingLabel2.Size = New System.Drawing.Size(126, 35)
        Me.BlinkingLabel2.TabIndex = 6
        Me.BlinkingLabel2.Text = "اننشار  رایگان"
        '
        'FormAboutMe
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = My.Resources.Resources.splashbg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(545, 449)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.BlinkingLabel2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tornado Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAboutMe"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormAboutMe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CButton1 As Namvar.Ctrl.CButton
    Friend WithEvents CButton3 As Namvar.Ctrl.CButton
    Friend WithEvents BlinkingLabel2 As Namvar.Ctrl.BlinkingLabel
End Class
