<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "DJI GO 4 v4.0.0"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "DJI GO 4 v4.0.1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button43)
        Me.GroupBox1.Controls.Add(Me.Button42)
        Me.GroupBox1.Controls.Add(Me.Button41)
        Me.GroupBox1.Controls.Add(Me.Button40)
        Me.GroupBox1.Controls.Add(Me.Button39)
        Me.GroupBox1.Controls.Add(Me.Button38)
        Me.GroupBox1.Controls.Add(Me.Button37)
        Me.GroupBox1.Controls.Add(Me.Button36)
        Me.GroupBox1.Controls.Add(Me.Button35)
        Me.GroupBox1.Controls.Add(Me.Button34)
        Me.GroupBox1.Controls.Add(Me.Button33)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.Button31)
        Me.GroupBox1.Controls.Add(Me.Button30)
        Me.GroupBox1.Controls.Add(Me.Button29)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button22)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(555, 351)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DJI GO 4 "
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(416, 283)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(125, 23)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "DJI GO 4 v4.3.37"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(416, 253)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(125, 23)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "DJI GO 4 v4.3.36"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(416, 224)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(125, 23)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "DJI GO 4 v4.3.32"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(415, 195)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(126, 23)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "DJI GO 4 v4.3.28"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(415, 166)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(126, 23)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "DJI GO 4 v4.3.25"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(416, 137)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(125, 23)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "DJI GO 4 v4.3.24"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(416, 108)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(125, 23)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "DJI GO 4 v4.3.20"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(416, 79)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(125, 23)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "DJI GO 4 v4.3.16"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(416, 50)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(125, 23)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "DJI GO 4 v4.3.14"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(416, 21)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(125, 23)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "DJI GO 4 v4.3.12"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(282, 311)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(125, 23)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "DJI GO 4 v4.3.11"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(282, 282)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(125, 23)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "DJI GO 4 v4.3.10"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(280, 253)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(127, 23)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "DJI GO 4 v4.3.8"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(280, 224)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(127, 23)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "DJI GO 4 v4.3.4"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(280, 195)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(128, 23)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "DJI GO 4 v4.3.2"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(281, 166)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(127, 23)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "DJI GO 4 v4.3"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(282, 137)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(127, 23)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "DJI GO 4 v4.2.24"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(281, 108)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(128, 23)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "DJI GO 4 v4.2.21"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(282, 79)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(127, 23)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "DJI GO 4 v4.2.20"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(282, 50)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(127, 23)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "DJI GO 4 v4.2.16"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(145, 311)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(128, 23)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "DJI GO 4 v4.2.12"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(282, 21)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(128, 23)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "DJI GO 4 v4.2.14"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(144, 282)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(129, 23)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "DJI GO 4 v4.2.8"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(144, 253)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(129, 23)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "DJI GO 4 v4.2.6"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(144, 224)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(129, 23)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "DJI GO 4 v4.2.4"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(144, 195)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(129, 23)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "DJI GO 4 v4.1.22"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(144, 166)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 23)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "DJI GO 4 v4.1.18"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(144, 137)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(129, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "DJI GO 4 v4.1.15"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(144, 108)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(131, 23)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "DJI GO 4 v4.1.14"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(144, 79)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(132, 23)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "DJI GO 4 v4.1.10"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(144, 50)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(132, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "DJI GO 4 v4.1.9"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(144, 21)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(132, 23)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "DJI GO 4 v4.1.5"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(8, 311)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(132, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "DJI GO 4 v4.1.3"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 282)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(134, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "DJI GO 4 v4.1.2"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(7, 253)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(133, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "DJI GO 4 v4.1.0"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 224)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(134, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "DJI GO 4 v4.0.7"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(7, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(133, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "DJI GO 4 v4.0.6"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(7, 166)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "DJI GO 4 v4.0.5"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(5, 137)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "DJI GO 4 v4.0.4"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(132, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "DJI GO 4 v4.0.3"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(7, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "DJI GO 4 v4.0.2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button65)
        Me.GroupBox3.Controls.Add(Me.Button64)
        Me.GroupBox3.Controls.Add(Me.Button66)
        Me.GroupBox3.Controls.Add(Me.Button63)
        Me.GroupBox3.Controls.Add(Me.Button62)
        Me.GroupBox3.Controls.Add(Me.Button61)
        Me.GroupBox3.Controls.Add(Me.Button60)
        Me.GroupBox3.Controls.Add(Me.Button59)
        Me.GroupBox3.Controls.Add(Me.Button58)
        Me.GroupBox3.Controls.Add(Me.Button57)
        Me.GroupBox3.Controls.Add(Me.Button56)
        Me.GroupBox3.Controls.Add(Me.Button55)
        Me.GroupBox3.Controls.Add(Me.Button54)
        Me.GroupBox3.Controls.Add(Me.Button53)
        Me.GroupBox3.Controls.Add(Me.Button52)
        Me.GroupBox3.Controls.Add(Me.Button51)
        Me.GroupBox3.Controls.Add(Me.Button50)
        Me.GroupBox3.Controls.Add(Me.Button49)
        Me.GroupBox3.Controls.Add(Me.Button48)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 503)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(576, 204)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DJI FLY app"
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(276, 168)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(131, 23)
        Me.Button65.TabIndex = 17
        Me.Button65.Text = "DJI FLY v1.4.0"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(276, 138)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(131, 23)
        Me.Button64.TabIndex = 16
        Me.Button64.Text = "DJI FLY v1.3.0"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(276, 110)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(131, 23)
        Me.Button63.TabIndex = 15
        Me.Button63.Text = "DJI FLY v1.2.4"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(276, 81)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(131, 23)
        Me.Button62.TabIndex = 14
        Me.Button62.Text = "DJI FLY v1.2.2"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(276, 52)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(131, 23)
        Me.Button61.TabIndex = 13
        Me.Button61.Text = "DJI FLY v1.2.1"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(276, 22)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(131, 23)
        Me.Button60.TabIndex = 12
        Me.Button60.Text = "DJI FLY v1.2.0"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(145, 169)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(128, 23)
        Me.Button59.TabIndex = 11
        Me.Button59.Text = "DJI FLY v1.1.10"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(145, 139)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(128, 23)
        Me.Button58.TabIndex = 10
        Me.Button58.Text = "DJI FLY v1.1.9"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(145, 111)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(128, 23)
        Me.Button57.TabIndex = 9
        Me.Button57.Text = "DJI FLY v1.1.8"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(145, 81)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(128, 23)
        Me.Button56.TabIndex = 8
        Me.Button56.Text = "DJI FLY v1.1.6"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(145, 52)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(128, 23)
        Me.Button55.TabIndex = 7
        Me.Button55.Text = "DJI FLY v1.1.4"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(145, 22)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(128, 23)
        Me.Button54.TabIndex = 6
        Me.Button54.Text = "DJI FLY v1.1.2"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(6, 169)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(129, 23)
        Me.Button53.TabIndex = 5
        Me.Button53.Text = "DJI FLY v1.1.0"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(5, 139)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(130, 23)
        Me.Button52.TabIndex = 4
        Me.Button52.Text = "DJI FLY v1.0.8"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(5, 81)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(130, 23)
        Me.Button51.TabIndex = 3
        Me.Button51.Text = "DJI FLY v1.0.4."
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(5, 110)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(130, 23)
        Me.Button50.TabIndex = 2
        Me.Button50.Text = "DJI FLY v1.0.6"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(8, 52)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(130, 23)
        Me.Button49.TabIndex = 1
        Me.Button49.Text = "DJI FLY v1.0.3"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(8, 22)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(130, 23)
        Me.Button48.TabIndex = 0
        Me.Button48.Text = "DJI FLY v1.0.2"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(424, 96)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(131, 95)
        Me.Button66.TabIndex = 5
        Me.Button66.Text = "If you like this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "please consider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "buying me a coffee" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(436, 525)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(131, 23)
        Me.Button67.TabIndex = 18
        Me.Button67.Text = "DJI FLY v1.4.2"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(436, 555)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(131, 23)
        Me.Button68.TabIndex = 19
        Me.Button68.Text = "DJI FLY v1.4.4"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 719)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(618, 766)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(618, 766)
        Me.Name = "Form1"
        Me.Text = "DJI GO4 DJI FLY APP V8"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button48 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
End Class
