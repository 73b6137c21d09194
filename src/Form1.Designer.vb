<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "lb (feet)"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(230, 12)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(64, 20)
        Me.TextBox32.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 41)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "la (feet)"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(230, 38)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(64, 20)
        Me.TextBox33.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 67)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 13)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Field 34"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(230, 64)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(64, 20)
        Me.TextBox34.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 93)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Field 35"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(230, 90)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(64, 20)
        Me.TextBox35.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 119)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "Field 36"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(230, 116)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(64, 20)
        Me.TextBox36.TabIndex = 9
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 145)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 13)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "Field 37"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(230, 142)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(64, 20)
        Me.TextBox37.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 171)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Field 38"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(230, 168)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(64, 20)
        Me.TextBox38.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 197)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 13)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Field 39"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(230, 194)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(64, 20)
        Me.TextBox39.TabIndex = 15
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 223)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 13)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "Field 40"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(230, 220)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 17
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 249)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 13)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Field 41"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(230, 246)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(64, 20)
        Me.TextBox41.TabIndex = 19
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(12, 275)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(125, 13)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "As neg. a (Inch2/feet)"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(230, 272)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(64, 20)
        Me.TextBox42.TabIndex = 21
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 301)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(125, 13)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "As neg. b (Inch2/feet)"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(230, 298)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(64, 20)
        Me.TextBox43.TabIndex = 23
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 327)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(125, 13)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "As pos. a (Inch2/feet)"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(230, 324)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(64, 20)
        Me.TextBox44.TabIndex = 25
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(312, 15)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(125, 13)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "As pos. b (Inch2/feet)"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(530, 12)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(64, 20)
        Me.TextBox45.TabIndex = 27
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(312, 41)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(182, 13)
        Me.Label47.TabIndex = 28
        Me.Label47.Text = "As neg. a, discont. (Inch2/feet)"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(530, 38)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(64, 20)
        Me.TextBox46.TabIndex = 29
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(312, 67)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(182, 13)
        Me.Label48.TabIndex = 30
        Me.Label48.Text = "As neg. b, discont. (Inch2/feet)"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(530, 64)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(64, 20)
        Me.TextBox47.TabIndex = 31
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(312, 93)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "Field 48"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(530, 90)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(64, 20)
        Me.TextBox48.TabIndex = 33
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(312, 119)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(46, 13)
        Me.Label112.TabIndex = 34
        Me.Label112.Text = "Field 49"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(530, 116)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(64, 20)
        Me.TextBox49.TabIndex = 35
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(312, 145)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(46, 13)
        Me.Label115.TabIndex = 36
        Me.Label115.Text = "Field 50"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(530, 142)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(64, 20)
        Me.TextBox50.TabIndex = 37
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(312, 171)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(46, 13)
        Me.Label116.TabIndex = 38
        Me.Label116.Text = "Field 51"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(530, 168)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(64, 20)
        Me.TextBox51.TabIndex = 39
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(312, 197)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(46, 13)
        Me.Label117.TabIndex = 40
        Me.Label117.Text = "Field 52"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(530, 194)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(64, 20)
        Me.TextBox52.TabIndex = 41
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(312, 223)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(46, 13)
        Me.Label118.TabIndex = 42
        Me.Label118.Text = "Field 53"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(530, 220)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(64, 20)
        Me.TextBox53.TabIndex = 43
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(312, 249)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(46, 13)
        Me.Label119.TabIndex = 44
        Me.Label119.Text = "Field 54"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(530, 246)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(64, 20)
        Me.TextBox54.TabIndex = 45
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(312, 275)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(46, 13)
        Me.Label120.TabIndex = 46
        Me.Label120.Text = "Field 55"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(530, 272)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(64, 20)
        Me.TextBox55.TabIndex = 47
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(312, 301)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(46, 13)
        Me.Label121.TabIndex = 48
        Me.Label121.Text = "Field 56"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(530, 298)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(64, 20)
        Me.TextBox56.TabIndex = 49
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(612, 12)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox12.TabIndex = 50
        Me.CheckBox12.Text = "Case 1"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(612, 38)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox13.TabIndex = 51
        Me.CheckBox13.Text = "Case 2"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(612, 64)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox14.TabIndex = 52
        Me.CheckBox14.Text = "Case 3"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(612, 90)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox15.TabIndex = 53
        Me.CheckBox15.Text = "Case 4"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(612, 116)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox16.TabIndex = 54
        Me.CheckBox16.Text = "Case 5"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(612, 142)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox17.TabIndex = 55
        Me.CheckBox17.Text = "Case 6"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(612, 168)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox18.TabIndex = 56
        Me.CheckBox18.Text = "Case 7"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(612, 194)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox19.TabIndex = 57
        Me.CheckBox19.Text = "Case 8"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(612, 220)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox20.TabIndex = 58
        Me.CheckBox20.Text = "Case 9"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(612, 252)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 35)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "Reinforcement Details"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(612, 298)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 35)
        Me.Button3.TabIndex = 60
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 356)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label33)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label

End Class
