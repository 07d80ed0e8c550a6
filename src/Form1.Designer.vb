<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.redslider = New System.Windows.Forms.TrackBar()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.greenslider = New System.Windows.Forms.TrackBar()
        Me.blueslider = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.redslider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.greenslider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blueslider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(201, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(177, 54)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Process with RGB values as set above and preview"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(33, 498)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(61, 95)
        Me.ListBox1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox1.Location = New System.Drawing.Point(29, 309)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 64)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 293)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "INPUT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(422, 293)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "RESPONSE"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(100, 520)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(226, 54)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Download CSV as shown in ""RESPONSE"" preview window"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'redslider
        '
        Me.redslider.Location = New System.Drawing.Point(53, 125)
        Me.redslider.Maximum = 255
        Me.redslider.Name = "redslider"
        Me.redslider.Size = New System.Drawing.Size(504, 45)
        Me.redslider.TabIndex = 6
        Me.redslider.Value = 150
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox2.Location = New System.Drawing.Point(425, 309)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 64)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'greenslider
        '
        Me.greenslider.Location = New System.Drawing.Point(53, 176)
        Me.greenslider.Maximum = 255
        Me.greenslider.Name = "greenslider"
        Me.greenslider.Size = New System.Drawing.Size(504, 45)
        Me.greenslider.TabIndex = 10
        Me.greenslider.Value = 150
        '
        'blueslider
        '
        Me.blueslider.Location = New System.Drawing.Point(53, 227)
        Me.blueslider.Maximum = 255
        Me.blueslider.Name = "blueslider"
        Me.blueslider.Size = New System.Drawing.Size(504, 45)
        Me.blueslider.TabIndex = 11
        Me.blueslider.Value = 150
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1200, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(228, 42)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "v2.5 Alpha+"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 125)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Analysis Contrast"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(33, 599)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(61, 95)
        Me.ListBox2.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(100, 616)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(226, 54)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Download as Inverted CSV Instead"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(290, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "KASS-IO - Minecraft Edition, welvevan Software Solutions 2019 "
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox3.Location = New System.Drawing.Point(388, 36)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(128, 64)
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(15, 50)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(206, 31)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Upload Bitmap for RGB to Monochrome"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button30)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(614, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(814, 196)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Layer Control"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(649, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 13)
        Me.Label15.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(385, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Direct Bitmap Upload must be 128*64"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(643, 43)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(85, 57)
        Me.Button28.TabIndex = 46
        Me.Button28.Text = "Direct Bitmap Upload"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(528, 43)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(108, 57)
        Me.Button27.TabIndex = 45
        Me.Button27.Text = "Download Bitmap Preview for External Editing"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(200, 123)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox2.TabIndex = 44
        Me.CheckBox2.Text = "flood bg"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(385, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(318, 26)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "FG = Adds the coloured shader over the top of the preview" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Colour added to what a" &
    "ppears White on Monochromatic Preview)"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(725, 155)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(70, 30)
        Me.Button26.TabIndex = 41
        Me.Button26.Text = "Reset All"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(145, 161)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "null"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Current Layer Colour:"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(194, 146)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(70, 39)
        Me.Button20.TabIndex = 37
        Me.Button20.Text = "Add Layer"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(270, 146)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(70, 39)
        Me.Button30.TabIndex = 49
        Me.Button30.Text = "Add Reverse Layer"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.IndianRed
        Me.Button17.Location = New System.Drawing.Point(126, 111)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(48, 38)
        Me.Button17.TabIndex = 35
        Me.Button17.Text = "E"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.ForestGreen
        Me.Button18.Location = New System.Drawing.Point(72, 111)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(48, 38)
        Me.Button18.TabIndex = 34
        Me.Button18.Text = "D"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.SaddleBrown
        Me.Button19.Location = New System.Drawing.Point(18, 111)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(48, 38)
        Me.Button19.TabIndex = 33
        Me.Button19.Text = "C"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button11.Location = New System.Drawing.Point(288, 67)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(48, 38)
        Me.Button11.TabIndex = 32
        Me.Button11.Text = "B"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.BlueViolet
        Me.Button12.Location = New System.Drawing.Point(234, 67)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(48, 38)
        Me.Button12.TabIndex = 31
        Me.Button12.Text = "A"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Button13.Location = New System.Drawing.Point(180, 67)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(48, 38)
        Me.Button13.TabIndex = 30
        Me.Button13.Text = "9"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkGray
        Me.Button14.Location = New System.Drawing.Point(126, 67)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(48, 38)
        Me.Button14.TabIndex = 29
        Me.Button14.Text = "8"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DimGray
        Me.Button15.Location = New System.Drawing.Point(72, 67)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(48, 38)
        Me.Button15.TabIndex = 28
        Me.Button15.Text = "7"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LightPink
        Me.Button16.Location = New System.Drawing.Point(18, 67)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(48, 38)
        Me.Button16.TabIndex = 27
        Me.Button16.Text = "6"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.YellowGreen
        Me.Button10.Location = New System.Drawing.Point(288, 23)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 38)
        Me.Button10.TabIndex = 26
        Me.Button10.Text = "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Khaki
        Me.Button9.Location = New System.Drawing.Point(234, 23)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 38)
        Me.Button9.TabIndex = 25
        Me.Button9.Text = "4"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button8.Location = New System.Drawing.Point(180, 23)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 38)
        Me.Button8.TabIndex = 24
        Me.Button8.Text = "3"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Orchid
        Me.Button7.Location = New System.Drawing.Point(126, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 38)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "2"
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SandyBrown
        Me.Button6.Location = New System.Drawing.Point(72, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 38)
        Me.Button6.TabIndex = 22
        Me.Button6.Text = "1"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(18, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 38)
        Me.Button5.TabIndex = 21
        Me.Button5.Text = "0"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 56)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(800, 384)
        Me.RichTextBox1.TabIndex = 40
        Me.RichTextBox1.Text = ""
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(14, 21)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(139, 29)
        Me.Button21.TabIndex = 25
        Me.Button21.Text = "Magic from Colour Layer"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Fuchsia
        Me.Button22.Location = New System.Drawing.Point(13, 23)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(151, 33)
        Me.Button22.TabIndex = 25
        Me.Button22.Text = "Fabulous (Default)"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.ControlText
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button23.Location = New System.Drawing.Point(13, 101)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(151, 33)
        Me.Button23.TabIndex = 26
        Me.Button23.Text = "Black"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(13, 140)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(151, 33)
        Me.Button24.TabIndex = 27
        Me.Button24.Text = "White"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button25)
        Me.GroupBox2.Controls.Add(Me.Button24)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Button22)
        Me.GroupBox2.Location = New System.Drawing.Point(393, 498)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 196)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Preview Window Null Colour"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Lime
        Me.Button25.Location = New System.Drawing.Point(13, 62)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(151, 33)
        Me.Button25.TabIndex = 28
        Me.Button25.Text = "Unnaturally Green"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(673, 19)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(139, 29)
        Me.Button29.TabIndex = 47
        Me.Button29.Text = "Download"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(179, 27)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown1.TabIndex = 48
        Me.NumericUpDown1.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(267, 27)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown2.TabIndex = 49
        Me.NumericUpDown2.Value = New Decimal(New Integer() {64, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(159, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(251, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Y"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.Button29)
        Me.GroupBox3.Controls.Add(Me.RichTextBox1)
        Me.GroupBox3.Controls.Add(Me.Button21)
        Me.GroupBox3.Location = New System.Drawing.Point(616, 285)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(828, 458)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CCP Processing and Output"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(30, 482)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(218, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Download as a binary array for Casio 9750Gii"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(29, 836)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(205, 17)
        Me.CheckBox1.TabIndex = 55
        Me.CheckBox1.Text = "Abandoned WIP - Do not tick this box"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1475, 750)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.blueslider)
        Me.Controls.Add(Me.greenslider)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.redslider)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "KASS-IO v2.1 RGB Image Analysis Engine for 128*64 Images for Conversion to " &
    "Binary Matrix"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.redslider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.greenslider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blueslider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents redslider As TrackBar
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents greenslider As TrackBar
    Friend WithEvents blueslider As TrackBar
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Button4 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Button20 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Button28 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents CheckBox1 As CheckBox
End Class
