Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TxtLOC_By As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TxtLOC_Bx As System.Windows.Forms.TextBox
    Friend WithEvents TxtLOC_Ax As System.Windows.Forms.TextBox
    Friend WithEvents TxtLOC_Ay As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BtnCalc As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextMAPLoc As System.Windows.Forms.TextBox
    Friend WithEvents TextLOC_y As System.Windows.Forms.TextBox
    Friend WithEvents TextLOC_x As System.Windows.Forms.TextBox
    Friend WithEvents TextMAP_1x As System.Windows.Forms.TextBox
    Friend WithEvents TextMAP_1y As System.Windows.Forms.TextBox
    Friend WithEvents BtnCalculate As System.Windows.Forms.Button
    Friend WithEvents BtnClr As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextIconH As System.Windows.Forms.TextBox
    Friend WithEvents TextIconW As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextLOC_0y As System.Windows.Forms.TextBox
    Friend WithEvents TextLOC_1x As System.Windows.Forms.TextBox
    Friend WithEvents TextLOC_1y As System.Windows.Forms.TextBox
    Friend WithEvents TextLOC_0x As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtMAP_Ay As System.Windows.Forms.TextBox
    Friend WithEvents TxtMAP_Ax As System.Windows.Forms.TextBox
    Friend WithEvents TxtMAP_Bx As System.Windows.Forms.TextBox
    Friend WithEvents TxtMAP_By As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Protected Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Protected Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtMAP_1y As System.Windows.Forms.TextBox
    Friend WithEvents TxtMAP_1x As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents label666 As System.Windows.Forms.Label
    Friend WithEvents TxtZoneRect As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.BtnClear = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TxtMAP_1y = New System.Windows.Forms.TextBox
        Me.TxtMAP_1x = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.label666 = New System.Windows.Forms.Label
        Me.TxtZoneRect = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TxtMAP_By = New System.Windows.Forms.TextBox
        Me.TxtMAP_Bx = New System.Windows.Forms.TextBox
        Me.TxtMAP_Ax = New System.Windows.Forms.TextBox
        Me.TxtMAP_Ay = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtLOC_By = New System.Windows.Forms.TextBox
        Me.TxtLOC_Bx = New System.Windows.Forms.TextBox
        Me.TxtLOC_Ax = New System.Windows.Forms.TextBox
        Me.TxtLOC_Ay = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.BtnCalc = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextMAPLoc = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextIconW = New System.Windows.Forms.TextBox
        Me.TextIconH = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextLOC_0y = New System.Windows.Forms.TextBox
        Me.TextLOC_1x = New System.Windows.Forms.TextBox
        Me.TextLOC_1y = New System.Windows.Forms.TextBox
        Me.TextLOC_0x = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnClr = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextMAP_1y = New System.Windows.Forms.TextBox
        Me.TextMAP_1x = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextLOC_x = New System.Windows.Forms.TextBox
        Me.TextLOC_y = New System.Windows.Forms.TextBox
        Me.BtnCalculate = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(384, 384)
        Me.TabControl1.TabIndex = 46
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.BtnClear)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.TxtMAP_1y)
        Me.TabPage1.Controls.Add(Me.TxtMAP_1x)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.label666)
        Me.TabPage1.Controls.Add(Me.TxtZoneRect)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.BtnCalc)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(376, 358)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ZoneRect Calculator"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(272, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 64
        Me.Button1.Text = "Online Support"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(0, 336)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(360, 16)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Created By QuaroMex. Thanks go to Marlowind for the ZoneRect Formula!"
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(104, 272)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.TabIndex = 13
        Me.BtnClear.Text = "Clear Boxes"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(224, 176)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(152, 32)
        Me.CheckBox1.TabIndex = 50
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Check to change map image size"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 128)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(360, 32)
        Me.Label27.TabIndex = 61
        Me.Label27.Text = "Point A should be near the top-left and PointB should be near the bottom-right. B" & _
            "ut they don't have to be."
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 208)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(368, 56)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "* This is set to the default size that is used for maps in the map window, this v" & _
            "alue should NOT have to be changed. The map window will cut off maps with a grea" & _
            "ter width/height. However this was left as an option just in case for some reaso" & _
            "n someone needed to change it."
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(96, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Width (X)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(152, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Height (Y)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtMAP_1y
        '
        Me.TxtMAP_1y.Enabled = False
        Me.TxtMAP_1y.Location = New System.Drawing.Point(152, 184)
        Me.TxtMAP_1y.MaxLength = 10
        Me.TxtMAP_1y.Name = "TxtMAP_1y"
        Me.TxtMAP_1y.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_1y.TabIndex = 10
        Me.TxtMAP_1y.Text = "506"
        '
        'TxtMAP_1x
        '
        Me.TxtMAP_1x.Enabled = False
        Me.TxtMAP_1x.Location = New System.Drawing.Point(96, 184)
        Me.TxtMAP_1x.MaxLength = 10
        Me.TxtMAP_1x.Name = "TxtMAP_1x"
        Me.TxtMAP_1x.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_1x.TabIndex = 9
        Me.TxtMAP_1x.Text = "436"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 23)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Map Image Size*"
        '
        'label666
        '
        Me.label666.Location = New System.Drawing.Point(16, 304)
        Me.label666.Name = "label666"
        Me.label666.Size = New System.Drawing.Size(72, 23)
        Me.label666.TabIndex = 55
        Me.label666.Text = "ZoneRect"
        Me.label666.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtZoneRect
        '
        Me.TxtZoneRect.Location = New System.Drawing.Point(96, 304)
        Me.TxtZoneRect.Name = "TxtZoneRect"
        Me.TxtZoneRect.Size = New System.Drawing.Size(136, 20)
        Me.TxtZoneRect.TabIndex = 12
        Me.TxtZoneRect.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TxtMAP_By)
        Me.GroupBox2.Controls.Add(Me.TxtMAP_Bx)
        Me.GroupBox2.Controls.Add(Me.TxtMAP_Ax)
        Me.GroupBox2.Controls.Add(Me.TxtMAP_Ay)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(200, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 104)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Map Image Coordinates"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(72, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Y"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(64, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 16)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = ","
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(64, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 16)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = ","
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(120, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 16)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = ")"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(120, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 16)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = ")"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 16)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "("
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "("
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtMAP_By
        '
        Me.TxtMAP_By.Location = New System.Drawing.Point(72, 72)
        Me.TxtMAP_By.MaxLength = 6
        Me.TxtMAP_By.Name = "TxtMAP_By"
        Me.TxtMAP_By.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_By.TabIndex = 8
        Me.TxtMAP_By.Text = ""
        '
        'TxtMAP_Bx
        '
        Me.TxtMAP_Bx.Location = New System.Drawing.Point(16, 72)
        Me.TxtMAP_Bx.MaxLength = 6
        Me.TxtMAP_Bx.Name = "TxtMAP_Bx"
        Me.TxtMAP_Bx.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_Bx.TabIndex = 7
        Me.TxtMAP_Bx.Text = ""
        '
        'TxtMAP_Ax
        '
        Me.TxtMAP_Ax.Location = New System.Drawing.Point(16, 48)
        Me.TxtMAP_Ax.MaxLength = 6
        Me.TxtMAP_Ax.Name = "TxtMAP_Ax"
        Me.TxtMAP_Ax.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_Ax.TabIndex = 3
        Me.TxtMAP_Ax.Text = ""
        '
        'TxtMAP_Ay
        '
        Me.TxtMAP_Ay.Location = New System.Drawing.Point(72, 48)
        Me.TxtMAP_Ay.MaxLength = 6
        Me.TxtMAP_Ay.Name = "TxtMAP_Ay"
        Me.TxtMAP_Ay.Size = New System.Drawing.Size(48, 20)
        Me.TxtMAP_Ay.TabIndex = 4
        Me.TxtMAP_Ay.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "X"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TxtLOC_By)
        Me.GroupBox1.Controls.Add(Me.TxtLOC_Bx)
        Me.GroupBox1.Controls.Add(Me.TxtLOC_Ax)
        Me.GroupBox1.Controls.Add(Me.TxtLOC_Ay)
        Me.GroupBox1.Location = New System.Drawing.Point(48, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 104)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "In Game /loc Coordinates"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(72, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Y"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "X"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(64, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = ","
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(64, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = ","
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(120, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 16)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = ")"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(120, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 16)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = ")"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "("
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "("
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtLOC_By
        '
        Me.TxtLOC_By.Location = New System.Drawing.Point(72, 72)
        Me.TxtLOC_By.MaxLength = 6
        Me.TxtLOC_By.Name = "TxtLOC_By"
        Me.TxtLOC_By.Size = New System.Drawing.Size(48, 20)
        Me.TxtLOC_By.TabIndex = 6
        Me.TxtLOC_By.Text = ""
        '
        'TxtLOC_Bx
        '
        Me.TxtLOC_Bx.Location = New System.Drawing.Point(16, 72)
        Me.TxtLOC_Bx.MaxLength = 6
        Me.TxtLOC_Bx.Name = "TxtLOC_Bx"
        Me.TxtLOC_Bx.Size = New System.Drawing.Size(48, 20)
        Me.TxtLOC_Bx.TabIndex = 5
        Me.TxtLOC_Bx.Text = ""
        '
        'TxtLOC_Ax
        '
        Me.TxtLOC_Ax.Location = New System.Drawing.Point(16, 48)
        Me.TxtLOC_Ax.MaxLength = 6
        Me.TxtLOC_Ax.Name = "TxtLOC_Ax"
        Me.TxtLOC_Ax.Size = New System.Drawing.Size(48, 20)
        Me.TxtLOC_Ax.TabIndex = 0
        Me.TxtLOC_Ax.Text = ""
        '
        'TxtLOC_Ay
        '
        Me.TxtLOC_Ay.Location = New System.Drawing.Point(72, 48)
        Me.TxtLOC_Ay.MaxLength = 6
        Me.TxtLOC_Ay.Name = "TxtLOC_Ay"
        Me.TxtLOC_Ay.Size = New System.Drawing.Size(48, 20)
        Me.TxtLOC_Ay.TabIndex = 2
        Me.TxtLOC_Ay.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Point B"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Point A"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BtnCalc
        '
        Me.BtnCalc.Location = New System.Drawing.Point(16, 272)
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.TabIndex = 11
        Me.BtnCalc.Text = "Calculate"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.TextMAPLoc)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.TextLOC_0y)
        Me.TabPage2.Controls.Add(Me.TextLOC_1x)
        Me.TabPage2.Controls.Add(Me.TextLOC_1y)
        Me.TabPage2.Controls.Add(Me.TextLOC_0x)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.BtnClr)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.TextMAP_1y)
        Me.TabPage2.Controls.Add(Me.TextMAP_1x)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.BtnCalculate)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(376, 358)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Map Location Calculator"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(272, 272)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Online Support"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 16)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Created By QuaroMex. Thanks go to Marlowind for the ZoneRect Formula!"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(8, 112)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(360, 24)
        Me.CheckBox3.TabIndex = 93
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = "Use previously calculated/entered ZoneRect"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(16, 304)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 23)
        Me.Label50.TabIndex = 92
        Me.Label50.Text = "Map Location"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextMAPLoc
        '
        Me.TextMAPLoc.Location = New System.Drawing.Point(96, 304)
        Me.TextMAPLoc.Name = "TextMAPLoc"
        Me.TextMAPLoc.Size = New System.Drawing.Size(136, 20)
        Me.TextMAPLoc.TabIndex = 11
        Me.TextMAPLoc.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.TextIconW)
        Me.GroupBox3.Controls.Add(Me.TextIconH)
        Me.GroupBox3.Location = New System.Drawing.Point(160, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 88)
        Me.GroupBox3.TabIndex = 90
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Map Icon Size"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(168, 24)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Leave 0 for actual pixel location, or set for EQ2 UIBuilder location"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(72, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 16)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "Height"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(16, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 16)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "Width"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(64, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 16)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = ","
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(120, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(8, 16)
        Me.Label51.TabIndex = 22
        Me.Label51.Text = ")"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(8, 16)
        Me.Label53.TabIndex = 20
        Me.Label53.Text = "("
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextIconW
        '
        Me.TextIconW.Location = New System.Drawing.Point(16, 32)
        Me.TextIconW.MaxLength = 6
        Me.TextIconW.Name = "TextIconW"
        Me.TextIconW.Size = New System.Drawing.Size(48, 20)
        Me.TextIconW.TabIndex = 2
        Me.TextIconW.Text = "0"
        '
        'TextIconH
        '
        Me.TextIconH.Location = New System.Drawing.Point(72, 32)
        Me.TextIconH.MaxLength = 6
        Me.TextIconH.Name = "TextIconH"
        Me.TextIconH.Size = New System.Drawing.Size(48, 20)
        Me.TextIconH.TabIndex = 3
        Me.TextIconH.Text = "0"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(64, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 16)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "("
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(232, 144)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(8, 16)
        Me.Label33.TabIndex = 88
        Me.Label33.Text = ","
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(176, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 16)
        Me.Label32.TabIndex = 87
        Me.Label32.Text = ","
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextLOC_0y
        '
        Me.TextLOC_0y.Location = New System.Drawing.Point(128, 136)
        Me.TextLOC_0y.MaxLength = 6
        Me.TextLOC_0y.Name = "TextLOC_0y"
        Me.TextLOC_0y.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_0y.TabIndex = 5
        Me.TextLOC_0y.Text = ""
        '
        'TextLOC_1x
        '
        Me.TextLOC_1x.Location = New System.Drawing.Point(184, 136)
        Me.TextLOC_1x.MaxLength = 6
        Me.TextLOC_1x.Name = "TextLOC_1x"
        Me.TextLOC_1x.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_1x.TabIndex = 6
        Me.TextLOC_1x.Text = ""
        '
        'TextLOC_1y
        '
        Me.TextLOC_1y.Location = New System.Drawing.Point(240, 136)
        Me.TextLOC_1y.MaxLength = 6
        Me.TextLOC_1y.Name = "TextLOC_1y"
        Me.TextLOC_1y.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_1y.TabIndex = 7
        Me.TextLOC_1y.Text = ""
        '
        'TextLOC_0x
        '
        Me.TextLOC_0x.Location = New System.Drawing.Point(72, 136)
        Me.TextLOC_0x.MaxLength = 6
        Me.TextLOC_0x.Name = "TextLOC_0x"
        Me.TextLOC_0x.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_0x.TabIndex = 4
        Me.TextLOC_0x.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 23)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "ZoneRect"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnClr
        '
        Me.BtnClr.Location = New System.Drawing.Point(104, 272)
        Me.BtnClr.Name = "BtnClr"
        Me.BtnClr.TabIndex = 12
        Me.BtnClr.Text = "Clear Boxes"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(224, 176)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(152, 32)
        Me.CheckBox2.TabIndex = 68
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "Check to change map image size"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 208)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(368, 56)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "* This is set to the default size that is used for maps in the map window, this v" & _
            "alue should NOT have to be changed. The map window will cut off maps with a grea" & _
            "ter width/height. However this was left as an option just in case for some reaso" & _
            "n someone needed to change it."
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(96, 168)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "Width (X)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(152, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "Height (Y)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextMAP_1y
        '
        Me.TextMAP_1y.Enabled = False
        Me.TextMAP_1y.Location = New System.Drawing.Point(152, 184)
        Me.TextMAP_1y.MaxLength = 10
        Me.TextMAP_1y.Name = "TextMAP_1y"
        Me.TextMAP_1y.Size = New System.Drawing.Size(48, 20)
        Me.TextMAP_1y.TabIndex = 9
        Me.TextMAP_1y.Text = "506"
        '
        'TextMAP_1x
        '
        Me.TextMAP_1x.Enabled = False
        Me.TextMAP_1x.Location = New System.Drawing.Point(96, 184)
        Me.TextMAP_1x.MaxLength = 10
        Me.TextMAP_1x.Name = "TextMAP_1x"
        Me.TextMAP_1x.Size = New System.Drawing.Size(48, 20)
        Me.TextMAP_1x.TabIndex = 8
        Me.TextMAP_1x.Text = "436"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 23)
        Me.Label30.TabIndex = 74
        Me.Label30.Text = "Map Image Size*"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.TextLOC_x)
        Me.GroupBox4.Controls.Add(Me.TextLOC_y)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(136, 88)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "In Game /loc Coordinates"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(72, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 16)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "Y"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 16)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "X"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(64, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 16)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = ","
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(120, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(8, 16)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = ")"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 48)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(8, 16)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = "("
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextLOC_x
        '
        Me.TextLOC_x.Location = New System.Drawing.Point(16, 48)
        Me.TextLOC_x.MaxLength = 6
        Me.TextLOC_x.Name = "TextLOC_x"
        Me.TextLOC_x.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_x.TabIndex = 0
        Me.TextLOC_x.Text = ""
        '
        'TextLOC_y
        '
        Me.TextLOC_y.Location = New System.Drawing.Point(72, 48)
        Me.TextLOC_y.MaxLength = 6
        Me.TextLOC_y.Name = "TextLOC_y"
        Me.TextLOC_y.Size = New System.Drawing.Size(48, 20)
        Me.TextLOC_y.TabIndex = 1
        Me.TextLOC_y.Text = ""
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Location = New System.Drawing.Point(16, 272)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.TabIndex = 10
        Me.BtnCalculate.Text = "Calculate"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(120, 144)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 38
        Me.Label31.Text = ","
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(288, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(8, 16)
        Me.Label34.TabIndex = 38
        Me.Label34.Text = ")"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Form1
        '
        Me.AcceptButton = Me.BtnCalc
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(374, 372)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(384, 408)
        Me.MinimumSize = New System.Drawing.Size(384, 408)
        Me.Name = "Form1"
        Me.Text = "Quaromex's ZoneRect/Map Loc Calculator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
