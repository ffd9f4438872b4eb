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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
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
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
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
        Me.Button1.Text = "DJI GO4 v4.0.0"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "DJI GO4 v4.0.1"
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
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(591, 357)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DJI GO 4 "
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(416, 283)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(148, 23)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "DJI GO 4 v4.3.37"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(416, 253)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(148, 23)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "DJI GO 4 v4.3.36"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(416, 224)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(148, 23)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "DJI GO 4 v4.3.32"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(415, 195)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(149, 23)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "DJI GO 4 v4.3.28"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(415, 166)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(149, 23)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "DJI GO 4 v4.3.25"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(416, 137)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(148, 23)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "DJI GO 4 v4.3.24"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(416, 108)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(148, 23)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "DJI GO 4 v4.3.20"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(416, 79)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(148, 23)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "DJI GO 4 v4.3.16"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(416, 50)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(148, 23)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "DJI GO 4 v4.3.14"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(416, 21)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(148, 23)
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
        Me.Button33.Text = "DJI GO4 4.3.11"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(282, 282)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(125, 23)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "DJI GO4 4.3.10"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(280, 253)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(127, 23)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "DJI GO4 v4.3.8"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(280, 224)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(127, 23)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "DJI GO4 v4.3.4"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(280, 195)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(128, 23)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "DJI GO4 v4.3.2"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(281, 166)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(127, 23)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "DJI GO4 v4.3"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(282, 137)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(127, 23)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "DJI GO4 v4.2.24"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(281, 108)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(128, 23)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "DJI GO4 v4.2.21"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(282, 79)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(127, 23)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "DJI GO4 v4.2.20"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(282, 50)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(127, 23)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "DJI GO4 v4.2.16"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(145, 311)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(128, 23)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "DJI GO4 v4.2.12"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(282, 21)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(128, 23)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "DJI GO4 v4.2.14"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(144, 282)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(129, 23)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "DJI GO4 v4.2.8"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(144, 253)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(129, 23)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "DJI GO4 v4.2.6"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(144, 224)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(129, 23)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "DJI GO4 v4.2.4"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(144, 195)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(129, 23)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "DJI GO4 v4.1.22"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(144, 166)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 23)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "DJI GO4 v4.1.18"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(144, 137)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(129, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "DJI GO4 v4.1.15"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(144, 108)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(131, 23)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "DJI GO4 v4.1.14"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(144, 79)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(132, 23)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "DJI GO4 v4.1.10"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(144, 50)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(132, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "DJI GO4 v4.1.9"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(144, 21)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(132, 23)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "DJI GO4 v4.1.5"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(8, 311)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(132, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "DJI GO4 v4.1.3"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 282)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(134, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "DJI GO4 v4.1.2"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(7, 253)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(133, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "DJI GO4 v4.1.0"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 224)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(134, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "DJI GO4 v4.0.7"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(7, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(133, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "DJI GO4 v4.0.6"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(7, 166)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "DJI GO4 v4.0.5"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(5, 137)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "DJI GO4 v4.0.4"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(132, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "DJI GO4 v4.0.3"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(7, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "DJI GO4 v4.0.2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button100)
        Me.GroupBox3.Controls.Add(Me.Button99)
        Me.GroupBox3.Controls.Add(Me.Button98)
        Me.GroupBox3.Controls.Add(Me.Button97)
        Me.GroupBox3.Controls.Add(Me.Button96)
        Me.GroupBox3.Controls.Add(Me.Button95)
        Me.GroupBox3.Controls.Add(Me.Button94)
        Me.GroupBox3.Controls.Add(Me.Button93)
        Me.GroupBox3.Controls.Add(Me.Button92)
        Me.GroupBox3.Controls.Add(Me.Button91)
        Me.GroupBox3.Controls.Add(Me.Button90)
        Me.GroupBox3.Controls.Add(Me.Button89)
        Me.GroupBox3.Controls.Add(Me.Button88)
        Me.GroupBox3.Controls.Add(Me.Button87)
        Me.GroupBox3.Controls.Add(Me.Button86)
        Me.GroupBox3.Controls.Add(Me.Button85)
        Me.GroupBox3.Controls.Add(Me.Button84)
        Me.GroupBox3.Controls.Add(Me.Button83)
        Me.GroupBox3.Controls.Add(Me.Button82)
        Me.GroupBox3.Controls.Add(Me.Button81)
        Me.GroupBox3.Controls.Add(Me.Button80)
        Me.GroupBox3.Controls.Add(Me.Button79)
        Me.GroupBox3.Controls.Add(Me.Button78)
        Me.GroupBox3.Controls.Add(Me.Button77)
        Me.GroupBox3.Controls.Add(Me.Button76)
        Me.GroupBox3.Controls.Add(Me.Button75)
        Me.GroupBox3.Controls.Add(Me.Button74)
        Me.GroupBox3.Controls.Add(Me.Button73)
        Me.GroupBox3.Controls.Add(Me.Button72)
        Me.GroupBox3.Controls.Add(Me.Button71)
        Me.GroupBox3.Controls.Add(Me.Button70)
        Me.GroupBox3.Controls.Add(Me.Button69)
        Me.GroupBox3.Controls.Add(Me.Button68)
        Me.GroupBox3.Controls.Add(Me.Button65)
        Me.GroupBox3.Controls.Add(Me.Button67)
        Me.GroupBox3.Controls.Add(Me.Button64)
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
        Me.GroupBox3.Location = New System.Drawing.Point(609, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(584, 559)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DJI FLY app"
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(273, 169)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(130, 52)
        Me.Button88.TabIndex = 39
        Me.Button88.Text = "DJI FLY v1.9.9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 versions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(274, 139)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(130, 23)
        Me.Button87.TabIndex = 38
        Me.Button87.Text = "DJI FLY v1.9.4"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(274, 110)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(130, 23)
        Me.Button86.TabIndex = 37
        Me.Button86.Text = "DJI FLY v1.9.1"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(274, 82)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(130, 23)
        Me.Button85.TabIndex = 36
        Me.Button85.Text = "DJI FLY v1.9.0"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(276, 53)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(130, 23)
        Me.Button84.TabIndex = 35
        Me.Button84.Text = "DJI FLY v1.8.0"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(275, 24)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(130, 23)
        Me.Button83.TabIndex = 34
        Me.Button83.Text = "DJI FLY v1.7.5"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(139, 514)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(130, 23)
        Me.Button82.TabIndex = 33
        Me.Button82.Text = "DJI FLY v1.7.4"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(139, 485)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(130, 23)
        Me.Button81.TabIndex = 32
        Me.Button81.Text = "DJI FLY v1.7.0"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(139, 458)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(130, 23)
        Me.Button80.TabIndex = 31
        Me.Button80.Text = "DJI FLY v1.6.12"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(139, 429)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(130, 23)
        Me.Button79.TabIndex = 30
        Me.Button79.Text = "DJI FLY v1.6.10"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(139, 400)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(130, 23)
        Me.Button78.TabIndex = 29
        Me.Button78.Text = "DJI FLY v1.6.9"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(140, 371)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(130, 23)
        Me.Button77.TabIndex = 28
        Me.Button77.Text = "DJI FLY v1.6.6"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(138, 342)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(130, 23)
        Me.Button76.TabIndex = 27
        Me.Button76.Text = "DJI FLY v1.6.4"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(137, 313)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(130, 23)
        Me.Button75.TabIndex = 26
        Me.Button75.Text = "DJI FLY v1.6.1"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(139, 284)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(130, 23)
        Me.Button74.TabIndex = 25
        Me.Button74.Text = "DJI FLY_1.5.10"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(138, 255)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(130, 23)
        Me.Button73.TabIndex = 24
        Me.Button73.Text = "DJI FLY v1.5.4"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(137, 226)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(130, 23)
        Me.Button72.TabIndex = 23
        Me.Button72.Text = "DJI FLY v1.5.1"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(137, 168)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(130, 52)
        Me.Button71.TabIndex = 22
        Me.Button71.Text = "DJI FLY v1.5.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 versions"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(137, 110)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(130, 52)
        Me.Button70.TabIndex = 21
        Me.Button70.Text = "DJI FLY v1.4.12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 versions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(138, 82)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(130, 23)
        Me.Button69.TabIndex = 20
        Me.Button69.Text = "DJI FLY v1.4.8"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(139, 53)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(130, 23)
        Me.Button68.TabIndex = 19
        Me.Button68.Text = "DJI FLY v1.4.4"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(8, 514)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(130, 23)
        Me.Button65.TabIndex = 17
        Me.Button65.Text = "DJI FLY v1.4.0"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(140, 22)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(130, 23)
        Me.Button67.TabIndex = 18
        Me.Button67.Text = "DJI FLY v1.4.2"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(8, 485)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(130, 23)
        Me.Button64.TabIndex = 16
        Me.Button64.Text = "DJI FLY v1.3.0"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(8, 456)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(130, 23)
        Me.Button63.TabIndex = 15
        Me.Button63.Text = "DJI FLY v1.2.4"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(8, 427)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(130, 23)
        Me.Button62.TabIndex = 14
        Me.Button62.Text = "DJI FLY v1.2.2"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(5, 398)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(130, 23)
        Me.Button61.TabIndex = 13
        Me.Button61.Text = "DJI FLY v1.2.1"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(6, 369)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(130, 23)
        Me.Button60.TabIndex = 12
        Me.Button60.Text = "DJI FLY v1.2.0"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(5, 340)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(130, 23)
        Me.Button59.TabIndex = 11
        Me.Button59.Text = "DJI FLY v1.1.10"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(6, 311)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(130, 23)
        Me.Button58.TabIndex = 10
        Me.Button58.Text = "DJI FLY v1.1.9"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(5, 282)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(130, 23)
        Me.Button57.TabIndex = 9
        Me.Button57.Text = "DJI FLY v1.1.8"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(6, 253)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(130, 23)
        Me.Button56.TabIndex = 8
        Me.Button56.Text = "DJI FLY v1.1.6"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(6, 224)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(130, 23)
        Me.Button55.TabIndex = 7
        Me.Button55.Text = "DJI FLY v1.1.4"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(5, 198)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(130, 23)
        Me.Button54.TabIndex = 6
        Me.Button54.Text = "DJI FLY v1.1.2"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(6, 169)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(130, 23)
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
        Me.Button66.Location = New System.Drawing.Point(12, 493)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(591, 64)
        Me.Button66.TabIndex = 5
        Me.Button66.Text = "If you like this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "please consider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "buying me a" & _
    " coffee" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(273, 224)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(130, 23)
        Me.Button89.TabIndex = 40
        Me.Button89.Text = "DJI FLY v1.10.0"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(273, 253)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(130, 23)
        Me.Button90.TabIndex = 41
        Me.Button90.Text = "DJI FLY v1.10.1"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(274, 284)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(130, 23)
        Me.Button91.TabIndex = 42
        Me.Button91.Text = "DJI FLY v1.10.4"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(273, 313)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(130, 23)
        Me.Button92.TabIndex = 43
        Me.Button92.Text = "DJI FLY v1.10.6"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(274, 340)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(130, 23)
        Me.Button93.TabIndex = 44
        Me.Button93.Text = "DJI FLY v1.11.0"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(273, 371)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(130, 23)
        Me.Button94.TabIndex = 45
        Me.Button94.Text = "DJI FLY v1.11.4"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(273, 398)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(130, 23)
        Me.Button95.TabIndex = 46
        Me.Button95.Text = "DJI FLY v1.12.0"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(273, 427)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(130, 23)
        Me.Button96.TabIndex = 47
        Me.Button96.Text = "DJI FLY v1.12.2"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(273, 458)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(130, 23)
        Me.Button97.TabIndex = 48
        Me.Button97.Text = "DJI FLY v1.12.3"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(273, 485)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(130, 23)
        Me.Button98.TabIndex = 49
        Me.Button98.Text = "DJI FLY v1.12.4"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(273, 514)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(130, 23)
        Me.Button99.TabIndex = 50
        Me.Button99.Text = "DJI FLY v1.12.5"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(411, 24)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(130, 23)
        Me.Button100.TabIndex = 51
        Me.Button100.Text = "DJI FLY v1.12.6"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1205, 596)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button66)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "DJI GO4 DJI FLY APP V17"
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
    Friend WithEvents Button69 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button99 As Button
    Friend WithEvents Button98 As Button
    Friend WithEvents Button97 As Button
    Friend WithEvents Button96 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button92 As Button
    Friend WithEvents Button91 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button89 As Button
End Class
