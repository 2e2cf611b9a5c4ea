Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblQuestion1 = New System.Windows.Forms.Label()
        Me.lbl01 = New System.Windows.Forms.Label()
        Me.lbl02 = New System.Windows.Forms.Label()
        Me.lbl03 = New System.Windows.Forms.Label()
        Me.lbl04 = New System.Windows.Forms.Label()
        Me.lbl05 = New System.Windows.Forms.Label()
        Me.lbl06 = New System.Windows.Forms.Label()
        Me.lbl07 = New System.Windows.Forms.Label()
        Me.lbl08 = New System.Windows.Forms.Label()
        Me.lbl09 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.btnShowAnswers = New System.Windows.Forms.Button()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.chk4 = New System.Windows.Forms.CheckBox()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.lbltwo1 = New System.Windows.Forms.Label()
        Me.lbltwo2 = New System.Windows.Forms.Label()
        Me.lblQuestion2 = New System.Windows.Forms.Label()
        Me.lbltwo3 = New System.Windows.Forms.Label()
        Me.lblQuestion3 = New System.Windows.Forms.Label()
        Me.lbltwo4 = New System.Windows.Forms.Label()
        Me.lblQuestion4 = New System.Windows.Forms.Label()
        Me.lbltwo5 = New System.Windows.Forms.Label()
        Me.lblQuestion5 = New System.Windows.Forms.Label()
        Me.lbltwo6 = New System.Windows.Forms.Label()
        Me.lblQuestion6 = New System.Windows.Forms.Label()
        Me.lbltwo7 = New System.Windows.Forms.Label()
        Me.lblQuestion7 = New System.Windows.Forms.Label()
        Me.lbltwo8 = New System.Windows.Forms.Label()
        Me.lblQuestion8 = New System.Windows.Forms.Label()
        Me.lbltwo9 = New System.Windows.Forms.Label()
        Me.lblQuestion9 = New System.Windows.Forms.Label()
        Me.lbltwo18 = New System.Windows.Forms.Label()
        Me.lblQuestion18 = New System.Windows.Forms.Label()
        Me.lbltwo17 = New System.Windows.Forms.Label()
        Me.lblQuestion17 = New System.Windows.Forms.Label()
        Me.lbltwo16 = New System.Windows.Forms.Label()
        Me.lblQuestion16 = New System.Windows.Forms.Label()
        Me.lbltwo15 = New System.Windows.Forms.Label()
        Me.lblQuestion15 = New System.Windows.Forms.Label()
        Me.lbltwo14 = New System.Windows.Forms.Label()
        Me.lblQuestion14 = New System.Windows.Forms.Label()
        Me.lbltwo13 = New System.Windows.Forms.Label()
        Me.lblQuestion13 = New System.Windows.Forms.Label()
        Me.lbltwo12 = New System.Windows.Forms.Label()
        Me.lblQuestion12 = New System.Windows.Forms.Label()
        Me.lbltwo11 = New System.Windows.Forms.Label()
        Me.lblQuestion11 = New System.Windows.Forms.Label()
        Me.lbltwo10 = New System.Windows.Forms.Label()
        Me.lblQuestion10 = New System.Windows.Forms.Label()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.lblsquared1 = New System.Windows.Forms.Label()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.chk9 = New System.Windows.Forms.CheckBox()
        Me.lblsquared2 = New System.Windows.Forms.Label()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.lblcubed = New System.Windows.Forms.Label()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblTime = New System.Windows.Forms.Label()
        Me.ScrTime = New System.Windows.Forms.VScrollBar()
        Me.chkAuto = New System.Windows.Forms.CheckBox()
        Me.lblsquared3 = New System.Windows.Forms.Label()
        Me.chkEquations = New System.Windows.Forms.CheckBox()
        Me.chkSubstitute = New System.Windows.Forms.CheckBox()
        Me.chkAllowNegative = New System.Windows.Forms.CheckBox()
        Me.lblx1 = New System.Windows.Forms.Label()
        Me.lblx3 = New System.Windows.Forms.Label()
        Me.lblx13 = New System.Windows.Forms.Label()
        Me.lblx12 = New System.Windows.Forms.Label()
        Me.lblx11 = New System.Windows.Forms.Label()
        Me.lblx10 = New System.Windows.Forms.Label()
        Me.lblx9 = New System.Windows.Forms.Label()
        Me.lblx8 = New System.Windows.Forms.Label()
        Me.lblx7 = New System.Windows.Forms.Label()
        Me.lblx6 = New System.Windows.Forms.Label()
        Me.lblx5 = New System.Windows.Forms.Label()
        Me.lblx4 = New System.Windows.Forms.Label()
        Me.lblx16 = New System.Windows.Forms.Label()
        Me.lblx17 = New System.Windows.Forms.Label()
        Me.lblx18 = New System.Windows.Forms.Label()
        Me.lblx15 = New System.Windows.Forms.Label()
        Me.lblx14 = New System.Windows.Forms.Label()
        Me.lblx2 = New System.Windows.Forms.Label()
        Me.lblSquared4 = New System.Windows.Forms.Label()
        Me.chkPercentage = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(844, 667)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(122, 54)
        Me.btnEnd.TabIndex = 3
        Me.btnEnd.Text = "Stop"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(636, 531)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(114, 78)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "Question"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblQuestion1
        '
        Me.lblQuestion1.AutoSize = True
        Me.lblQuestion1.BackColor = System.Drawing.Color.Black
        Me.lblQuestion1.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion1.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion1.Location = New System.Drawing.Point(196, 4)
        Me.lblQuestion1.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion1.Name = "lblQuestion1"
        Me.lblQuestion1.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion1.TabIndex = 5
        Me.lblQuestion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl01
        '
        Me.lbl01.AutoSize = True
        Me.lbl01.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.Yellow
        Me.lbl01.Location = New System.Drawing.Point(16, 528)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(44, 60)
        Me.lbl01.TabIndex = 6
        Me.lbl01.Tag = "0"
        Me.lbl01.Text = "1"
        Me.lbl01.Visible = False
        '
        'lbl02
        '
        Me.lbl02.AutoSize = True
        Me.lbl02.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.Yellow
        Me.lbl02.Location = New System.Drawing.Point(84, 530)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(51, 60)
        Me.lbl02.TabIndex = 7
        Me.lbl02.Tag = "0"
        Me.lbl02.Text = "2"
        Me.lbl02.Visible = False
        '
        'lbl03
        '
        Me.lbl03.AutoSize = True
        Me.lbl03.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.Yellow
        Me.lbl03.Location = New System.Drawing.Point(152, 532)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(51, 60)
        Me.lbl03.TabIndex = 8
        Me.lbl03.Tag = "0"
        Me.lbl03.Text = "3"
        Me.lbl03.Visible = False
        '
        'lbl04
        '
        Me.lbl04.AutoSize = True
        Me.lbl04.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.Yellow
        Me.lbl04.Location = New System.Drawing.Point(216, 530)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(51, 60)
        Me.lbl04.TabIndex = 9
        Me.lbl04.Tag = "0"
        Me.lbl04.Text = "4"
        Me.lbl04.Visible = False
        '
        'lbl05
        '
        Me.lbl05.AutoSize = True
        Me.lbl05.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.Yellow
        Me.lbl05.Location = New System.Drawing.Point(286, 532)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(51, 60)
        Me.lbl05.TabIndex = 10
        Me.lbl05.Tag = "0"
        Me.lbl05.Text = "5"
        Me.lbl05.Visible = False
        '
        'lbl06
        '
        Me.lbl06.AutoSize = True
        Me.lbl06.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.Yellow
        Me.lbl06.Location = New System.Drawing.Point(352, 532)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(51, 60)
        Me.lbl06.TabIndex = 11
        Me.lbl06.Tag = "0"
        Me.lbl06.Text = "6"
        Me.lbl06.Visible = False
        '
        'lbl07
        '
        Me.lbl07.AutoSize = True
        Me.lbl07.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.Yellow
        Me.lbl07.Location = New System.Drawing.Point(422, 532)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(51, 60)
        Me.lbl07.TabIndex = 12
        Me.lbl07.Tag = "0"
        Me.lbl07.Text = "7"
        Me.lbl07.Visible = False
        '
        'lbl08
        '
        Me.lbl08.AutoSize = True
        Me.lbl08.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.Yellow
        Me.lbl08.Location = New System.Drawing.Point(494, 532)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(51, 60)
        Me.lbl08.TabIndex = 13
        Me.lbl08.Tag = "0"
        Me.lbl08.Text = "8"
        Me.lbl08.Visible = False
        '
        'lbl09
        '
        Me.lbl09.AutoSize = True
        Me.lbl09.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.Yellow
        Me.lbl09.Location = New System.Drawing.Point(564, 532)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(51, 60)
        Me.lbl09.TabIndex = 14
        Me.lbl09.Tag = "0"
        Me.lbl09.Text = "9"
        Me.lbl09.Visible = False
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.Yellow
        Me.lbl10.Location = New System.Drawing.Point(7, 597)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(70, 60)
        Me.lbl10.TabIndex = 15
        Me.lbl10.Tag = "0"
        Me.lbl10.Text = "10"
        Me.lbl10.Visible = False
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.Yellow
        Me.lbl11.Location = New System.Drawing.Point(74, 596)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(63, 60)
        Me.lbl11.TabIndex = 16
        Me.lbl11.Tag = "0"
        Me.lbl11.Text = "11"
        Me.lbl11.Visible = False
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.Yellow
        Me.lbl12.Location = New System.Drawing.Point(136, 596)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(70, 60)
        Me.lbl12.TabIndex = 17
        Me.lbl12.Tag = "0"
        Me.lbl12.Text = "12"
        Me.lbl12.Visible = False
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.Yellow
        Me.lbl13.Location = New System.Drawing.Point(206, 596)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(70, 60)
        Me.lbl13.TabIndex = 18
        Me.lbl13.Tag = "0"
        Me.lbl13.Text = "13"
        Me.lbl13.Visible = False
        '
        'lbl14
        '
        Me.lbl14.AutoSize = True
        Me.lbl14.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.Yellow
        Me.lbl14.Location = New System.Drawing.Point(274, 596)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(70, 60)
        Me.lbl14.TabIndex = 19
        Me.lbl14.Tag = "0"
        Me.lbl14.Text = "14"
        Me.lbl14.Visible = False
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.Yellow
        Me.lbl15.Location = New System.Drawing.Point(344, 596)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(70, 60)
        Me.lbl15.TabIndex = 20
        Me.lbl15.Tag = "0"
        Me.lbl15.Text = "15"
        Me.lbl15.Visible = False
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.Yellow
        Me.lbl16.Location = New System.Drawing.Point(414, 596)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(70, 60)
        Me.lbl16.TabIndex = 21
        Me.lbl16.Tag = "0"
        Me.lbl16.Text = "16"
        Me.lbl16.Visible = False
        '
        'lbl17
        '
        Me.lbl17.AutoSize = True
        Me.lbl17.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.Yellow
        Me.lbl17.Location = New System.Drawing.Point(484, 596)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(70, 60)
        Me.lbl17.TabIndex = 22
        Me.lbl17.Tag = "0"
        Me.lbl17.Text = "17"
        Me.lbl17.Visible = False
        '
        'lbl18
        '
        Me.lbl18.AutoSize = True
        Me.lbl18.Font = New System.Drawing.Font("Comic Sans MS", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.ForeColor = System.Drawing.Color.Yellow
        Me.lbl18.Location = New System.Drawing.Point(552, 596)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(70, 60)
        Me.lbl18.TabIndex = 23
        Me.lbl18.Tag = "0"
        Me.lbl18.Text = "18"
        Me.lbl18.Visible = False
        '
        'btnShowAnswers
        '
        Me.btnShowAnswers.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowAnswers.Location = New System.Drawing.Point(638, 637)
        Me.btnShowAnswers.Name = "btnShowAnswers"
        Me.btnShowAnswers.Size = New System.Drawing.Size(112, 84)
        Me.btnShowAnswers.TabIndex = 30
        Me.btnShowAnswers.Text = "Show Answers"
        Me.btnShowAnswers.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1.ForeColor = System.Drawing.Color.Lime
        Me.chk1.Location = New System.Drawing.Point(996, 527)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(57, 30)
        Me.chk1.TabIndex = 31
        Me.chk1.Text = "+ -"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2.ForeColor = System.Drawing.Color.Lime
        Me.chk2.Location = New System.Drawing.Point(996, 562)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(54, 30)
        Me.chk2.TabIndex = 32
        Me.chk2.Text = "x /"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk3.ForeColor = System.Drawing.Color.Lime
        Me.chk3.Location = New System.Drawing.Point(996, 601)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(110, 30)
        Me.chk3.TabIndex = 33
        Me.chk3.Text = "ax+-b=y"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk4.ForeColor = System.Drawing.Color.Lime
        Me.chk4.Location = New System.Drawing.Point(996, 635)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(124, 30)
        Me.chk4.TabIndex = 34
        Me.chk4.Text = "a(x+-b)=y"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5.ForeColor = System.Drawing.Color.Lime
        Me.chk5.Location = New System.Drawing.Point(1126, 530)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(96, 30)
        Me.chk5.TabIndex = 35
        Me.chk5.Text = "a/bx=y"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'lbltwo1
        '
        Me.lbltwo1.AutoSize = True
        Me.lbltwo1.BackColor = System.Drawing.Color.Black
        Me.lbltwo1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo1.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo1.Location = New System.Drawing.Point(240, 0)
        Me.lbltwo1.Name = "lbltwo1"
        Me.lbltwo1.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo1.TabIndex = 37
        Me.lbltwo1.Text = "2"
        Me.lbltwo1.Visible = False
        '
        'lbltwo2
        '
        Me.lbltwo2.AutoSize = True
        Me.lbltwo2.BackColor = System.Drawing.Color.Black
        Me.lbltwo2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo2.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo2.Location = New System.Drawing.Point(240, 56)
        Me.lbltwo2.Name = "lbltwo2"
        Me.lbltwo2.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo2.TabIndex = 41
        Me.lbltwo2.Text = "2"
        Me.lbltwo2.Visible = False
        '
        'lblQuestion2
        '
        Me.lblQuestion2.AutoSize = True
        Me.lblQuestion2.BackColor = System.Drawing.Color.Black
        Me.lblQuestion2.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion2.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion2.Location = New System.Drawing.Point(196, 60)
        Me.lblQuestion2.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion2.Name = "lblQuestion2"
        Me.lblQuestion2.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion2.TabIndex = 40
        Me.lblQuestion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo3
        '
        Me.lbltwo3.AutoSize = True
        Me.lbltwo3.BackColor = System.Drawing.Color.Black
        Me.lbltwo3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo3.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo3.Location = New System.Drawing.Point(240, 112)
        Me.lbltwo3.Name = "lbltwo3"
        Me.lbltwo3.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo3.TabIndex = 45
        Me.lbltwo3.Text = "2"
        Me.lbltwo3.Visible = False
        '
        'lblQuestion3
        '
        Me.lblQuestion3.AutoSize = True
        Me.lblQuestion3.BackColor = System.Drawing.Color.Black
        Me.lblQuestion3.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion3.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion3.Location = New System.Drawing.Point(196, 116)
        Me.lblQuestion3.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion3.Name = "lblQuestion3"
        Me.lblQuestion3.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion3.TabIndex = 44
        Me.lblQuestion3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo4
        '
        Me.lbltwo4.AutoSize = True
        Me.lbltwo4.BackColor = System.Drawing.Color.Black
        Me.lbltwo4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo4.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo4.Location = New System.Drawing.Point(240, 168)
        Me.lbltwo4.Name = "lbltwo4"
        Me.lbltwo4.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo4.TabIndex = 49
        Me.lbltwo4.Text = "2"
        Me.lbltwo4.Visible = False
        '
        'lblQuestion4
        '
        Me.lblQuestion4.AutoSize = True
        Me.lblQuestion4.BackColor = System.Drawing.Color.Black
        Me.lblQuestion4.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion4.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion4.Location = New System.Drawing.Point(196, 172)
        Me.lblQuestion4.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion4.Name = "lblQuestion4"
        Me.lblQuestion4.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion4.TabIndex = 48
        Me.lblQuestion4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo5
        '
        Me.lbltwo5.AutoSize = True
        Me.lbltwo5.BackColor = System.Drawing.Color.Black
        Me.lbltwo5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo5.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo5.Location = New System.Drawing.Point(240, 224)
        Me.lbltwo5.Name = "lbltwo5"
        Me.lbltwo5.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo5.TabIndex = 53
        Me.lbltwo5.Text = "2"
        Me.lbltwo5.Visible = False
        '
        'lblQuestion5
        '
        Me.lblQuestion5.AutoSize = True
        Me.lblQuestion5.BackColor = System.Drawing.Color.Black
        Me.lblQuestion5.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion5.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion5.Location = New System.Drawing.Point(196, 228)
        Me.lblQuestion5.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion5.Name = "lblQuestion5"
        Me.lblQuestion5.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion5.TabIndex = 52
        Me.lblQuestion5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo6
        '
        Me.lbltwo6.AutoSize = True
        Me.lbltwo6.BackColor = System.Drawing.Color.Black
        Me.lbltwo6.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo6.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo6.Location = New System.Drawing.Point(240, 280)
        Me.lbltwo6.Name = "lbltwo6"
        Me.lbltwo6.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo6.TabIndex = 57
        Me.lbltwo6.Text = "2"
        Me.lbltwo6.Visible = False
        '
        'lblQuestion6
        '
        Me.lblQuestion6.AutoSize = True
        Me.lblQuestion6.BackColor = System.Drawing.Color.Black
        Me.lblQuestion6.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion6.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion6.Location = New System.Drawing.Point(196, 284)
        Me.lblQuestion6.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion6.Name = "lblQuestion6"
        Me.lblQuestion6.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion6.TabIndex = 56
        Me.lblQuestion6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo7
        '
        Me.lbltwo7.AutoSize = True
        Me.lbltwo7.BackColor = System.Drawing.Color.Black
        Me.lbltwo7.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo7.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo7.Location = New System.Drawing.Point(240, 336)
        Me.lbltwo7.Name = "lbltwo7"
        Me.lbltwo7.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo7.TabIndex = 61
        Me.lbltwo7.Text = "2"
        Me.lbltwo7.Visible = False
        '
        'lblQuestion7
        '
        Me.lblQuestion7.AutoSize = True
        Me.lblQuestion7.BackColor = System.Drawing.Color.Black
        Me.lblQuestion7.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion7.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion7.Location = New System.Drawing.Point(196, 340)
        Me.lblQuestion7.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion7.Name = "lblQuestion7"
        Me.lblQuestion7.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion7.TabIndex = 60
        Me.lblQuestion7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo8
        '
        Me.lbltwo8.AutoSize = True
        Me.lbltwo8.BackColor = System.Drawing.Color.Black
        Me.lbltwo8.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo8.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo8.Location = New System.Drawing.Point(240, 392)
        Me.lbltwo8.Name = "lbltwo8"
        Me.lbltwo8.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo8.TabIndex = 65
        Me.lbltwo8.Text = "2"
        Me.lbltwo8.Visible = False
        '
        'lblQuestion8
        '
        Me.lblQuestion8.AutoSize = True
        Me.lblQuestion8.BackColor = System.Drawing.Color.Black
        Me.lblQuestion8.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion8.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion8.Location = New System.Drawing.Point(196, 396)
        Me.lblQuestion8.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion8.Name = "lblQuestion8"
        Me.lblQuestion8.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion8.TabIndex = 64
        Me.lblQuestion8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo9
        '
        Me.lbltwo9.AutoSize = True
        Me.lbltwo9.BackColor = System.Drawing.Color.Black
        Me.lbltwo9.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo9.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo9.Location = New System.Drawing.Point(240, 448)
        Me.lbltwo9.Name = "lbltwo9"
        Me.lbltwo9.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo9.TabIndex = 69
        Me.lbltwo9.Text = "2"
        Me.lbltwo9.Visible = False
        '
        'lblQuestion9
        '
        Me.lblQuestion9.AutoSize = True
        Me.lblQuestion9.BackColor = System.Drawing.Color.Black
        Me.lblQuestion9.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion9.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion9.Location = New System.Drawing.Point(196, 452)
        Me.lblQuestion9.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion9.Name = "lblQuestion9"
        Me.lblQuestion9.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion9.TabIndex = 68
        Me.lblQuestion9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo18
        '
        Me.lbltwo18.AutoSize = True
        Me.lbltwo18.BackColor = System.Drawing.Color.Black
        Me.lbltwo18.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo18.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo18.Location = New System.Drawing.Point(876, 448)
        Me.lbltwo18.Name = "lbltwo18"
        Me.lbltwo18.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo18.TabIndex = 105
        Me.lbltwo18.Text = "2"
        Me.lbltwo18.Visible = False
        '
        'lblQuestion18
        '
        Me.lblQuestion18.AutoSize = True
        Me.lblQuestion18.BackColor = System.Drawing.Color.Black
        Me.lblQuestion18.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion18.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion18.Location = New System.Drawing.Point(832, 452)
        Me.lblQuestion18.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion18.Name = "lblQuestion18"
        Me.lblQuestion18.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion18.TabIndex = 104
        Me.lblQuestion18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo17
        '
        Me.lbltwo17.AutoSize = True
        Me.lbltwo17.BackColor = System.Drawing.Color.Black
        Me.lbltwo17.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo17.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo17.Location = New System.Drawing.Point(876, 392)
        Me.lbltwo17.Name = "lbltwo17"
        Me.lbltwo17.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo17.TabIndex = 101
        Me.lbltwo17.Text = "2"
        Me.lbltwo17.Visible = False
        '
        'lblQuestion17
        '
        Me.lblQuestion17.AutoSize = True
        Me.lblQuestion17.BackColor = System.Drawing.Color.Black
        Me.lblQuestion17.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion17.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion17.Location = New System.Drawing.Point(832, 396)
        Me.lblQuestion17.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion17.Name = "lblQuestion17"
        Me.lblQuestion17.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion17.TabIndex = 100
        Me.lblQuestion17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo16
        '
        Me.lbltwo16.AutoSize = True
        Me.lbltwo16.BackColor = System.Drawing.Color.Black
        Me.lbltwo16.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo16.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo16.Location = New System.Drawing.Point(876, 336)
        Me.lbltwo16.Name = "lbltwo16"
        Me.lbltwo16.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo16.TabIndex = 97
        Me.lbltwo16.Text = "2"
        Me.lbltwo16.Visible = False
        '
        'lblQuestion16
        '
        Me.lblQuestion16.AutoSize = True
        Me.lblQuestion16.BackColor = System.Drawing.Color.Black
        Me.lblQuestion16.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion16.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion16.Location = New System.Drawing.Point(832, 340)
        Me.lblQuestion16.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion16.Name = "lblQuestion16"
        Me.lblQuestion16.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion16.TabIndex = 96
        Me.lblQuestion16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo15
        '
        Me.lbltwo15.AutoSize = True
        Me.lbltwo15.BackColor = System.Drawing.Color.Black
        Me.lbltwo15.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo15.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo15.Location = New System.Drawing.Point(876, 280)
        Me.lbltwo15.Name = "lbltwo15"
        Me.lbltwo15.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo15.TabIndex = 93
        Me.lbltwo15.Text = "2"
        Me.lbltwo15.Visible = False
        '
        'lblQuestion15
        '
        Me.lblQuestion15.AutoSize = True
        Me.lblQuestion15.BackColor = System.Drawing.Color.Black
        Me.lblQuestion15.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion15.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion15.Location = New System.Drawing.Point(832, 284)
        Me.lblQuestion15.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion15.Name = "lblQuestion15"
        Me.lblQuestion15.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion15.TabIndex = 92
        Me.lblQuestion15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo14
        '
        Me.lbltwo14.AutoSize = True
        Me.lbltwo14.BackColor = System.Drawing.Color.Black
        Me.lbltwo14.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo14.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo14.Location = New System.Drawing.Point(876, 224)
        Me.lbltwo14.Name = "lbltwo14"
        Me.lbltwo14.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo14.TabIndex = 89
        Me.lbltwo14.Text = "2"
        Me.lbltwo14.Visible = False
        '
        'lblQuestion14
        '
        Me.lblQuestion14.AutoSize = True
        Me.lblQuestion14.BackColor = System.Drawing.Color.Black
        Me.lblQuestion14.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion14.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion14.Location = New System.Drawing.Point(832, 228)
        Me.lblQuestion14.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion14.Name = "lblQuestion14"
        Me.lblQuestion14.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion14.TabIndex = 88
        Me.lblQuestion14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo13
        '
        Me.lbltwo13.AutoSize = True
        Me.lbltwo13.BackColor = System.Drawing.Color.Black
        Me.lbltwo13.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo13.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo13.Location = New System.Drawing.Point(876, 168)
        Me.lbltwo13.Name = "lbltwo13"
        Me.lbltwo13.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo13.TabIndex = 85
        Me.lbltwo13.Text = "2"
        Me.lbltwo13.Visible = False
        '
        'lblQuestion13
        '
        Me.lblQuestion13.AutoSize = True
        Me.lblQuestion13.BackColor = System.Drawing.Color.Black
        Me.lblQuestion13.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion13.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion13.Location = New System.Drawing.Point(832, 172)
        Me.lblQuestion13.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion13.Name = "lblQuestion13"
        Me.lblQuestion13.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion13.TabIndex = 84
        Me.lblQuestion13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo12
        '
        Me.lbltwo12.AutoSize = True
        Me.lbltwo12.BackColor = System.Drawing.Color.Black
        Me.lbltwo12.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo12.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo12.Location = New System.Drawing.Point(876, 112)
        Me.lbltwo12.Name = "lbltwo12"
        Me.lbltwo12.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo12.TabIndex = 81
        Me.lbltwo12.Text = "2"
        Me.lbltwo12.Visible = False
        '
        'lblQuestion12
        '
        Me.lblQuestion12.AutoSize = True
        Me.lblQuestion12.BackColor = System.Drawing.Color.Black
        Me.lblQuestion12.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion12.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion12.Location = New System.Drawing.Point(832, 116)
        Me.lblQuestion12.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion12.Name = "lblQuestion12"
        Me.lblQuestion12.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion12.TabIndex = 80
        Me.lblQuestion12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo11
        '
        Me.lbltwo11.AutoSize = True
        Me.lbltwo11.BackColor = System.Drawing.Color.Black
        Me.lbltwo11.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo11.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo11.Location = New System.Drawing.Point(876, 56)
        Me.lbltwo11.Name = "lbltwo11"
        Me.lbltwo11.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo11.TabIndex = 77
        Me.lbltwo11.Text = "2"
        Me.lbltwo11.Visible = False
        '
        'lblQuestion11
        '
        Me.lblQuestion11.AutoSize = True
        Me.lblQuestion11.BackColor = System.Drawing.Color.Black
        Me.lblQuestion11.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion11.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion11.Location = New System.Drawing.Point(832, 60)
        Me.lblQuestion11.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion11.Name = "lblQuestion11"
        Me.lblQuestion11.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion11.TabIndex = 76
        Me.lblQuestion11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltwo10
        '
        Me.lbltwo10.AutoSize = True
        Me.lbltwo10.BackColor = System.Drawing.Color.Black
        Me.lbltwo10.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo10.ForeColor = System.Drawing.Color.Yellow
        Me.lbltwo10.Location = New System.Drawing.Point(876, 0)
        Me.lbltwo10.Name = "lbltwo10"
        Me.lbltwo10.Size = New System.Drawing.Size(24, 26)
        Me.lbltwo10.TabIndex = 73
        Me.lbltwo10.Text = "2"
        Me.lbltwo10.Visible = False
        '
        'lblQuestion10
        '
        Me.lblQuestion10.AutoSize = True
        Me.lblQuestion10.BackColor = System.Drawing.Color.Black
        Me.lblQuestion10.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion10.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestion10.Location = New System.Drawing.Point(832, 4)
        Me.lblQuestion10.MinimumSize = New System.Drawing.Size(200, 50)
        Me.lblQuestion10.Name = "lblQuestion10"
        Me.lblQuestion10.Size = New System.Drawing.Size(200, 50)
        Me.lblQuestion10.TabIndex = 72
        Me.lblQuestion10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk6.ForeColor = System.Drawing.Color.Lime
        Me.chk6.Location = New System.Drawing.Point(996, 668)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(97, 30)
        Me.chk6.TabIndex = 106
        Me.chk6.Text = "a-bx=y"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7.ForeColor = System.Drawing.Color.Lime
        Me.chk7.Location = New System.Drawing.Point(1126, 566)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(122, 30)
        Me.chk7.TabIndex = 107
        Me.chk7.Text = "ax +-b =y"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'lblsquared1
        '
        Me.lblsquared1.AutoSize = True
        Me.lblsquared1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsquared1.ForeColor = System.Drawing.Color.Lime
        Me.lblsquared1.Location = New System.Drawing.Point(1168, 561)
        Me.lblsquared1.Name = "lblsquared1"
        Me.lblsquared1.Size = New System.Drawing.Size(13, 13)
        Me.lblsquared1.TabIndex = 108
        Me.lblsquared1.Text = "2"
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8.ForeColor = System.Drawing.Color.Lime
        Me.chk8.Location = New System.Drawing.Point(1126, 635)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(158, 30)
        Me.chk8.TabIndex = 109
        Me.chk8.Text = "ax +-bx+-c=y"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk9.ForeColor = System.Drawing.Color.Lime
        Me.chk9.Location = New System.Drawing.Point(1126, 603)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(127, 30)
        Me.chk9.TabIndex = 110
        Me.chk9.Text = "ax +-bx=y"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'lblsquared2
        '
        Me.lblsquared2.AutoSize = True
        Me.lblsquared2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsquared2.ForeColor = System.Drawing.Color.Lime
        Me.lblsquared2.Location = New System.Drawing.Point(1168, 599)
        Me.lblsquared2.Name = "lblsquared2"
        Me.lblsquared2.Size = New System.Drawing.Size(13, 13)
        Me.lblsquared2.TabIndex = 111
        Me.lblsquared2.Text = "2"
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk10.ForeColor = System.Drawing.Color.Lime
        Me.chk10.Location = New System.Drawing.Point(1126, 667)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(109, 30)
        Me.chk10.TabIndex = 112
        Me.chk10.Text = "ax +b=y"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'lblcubed
        '
        Me.lblcubed.AutoSize = True
        Me.lblcubed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcubed.ForeColor = System.Drawing.Color.Lime
        Me.lblcubed.Location = New System.Drawing.Point(1166, 663)
        Me.lblcubed.Name = "lblcubed"
        Me.lblcubed.Size = New System.Drawing.Size(13, 13)
        Me.lblcubed.TabIndex = 113
        Me.lblcubed.Text = "3"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSelectAll.ForeColor = System.Drawing.Color.Lime
        Me.chkSelectAll.Location = New System.Drawing.Point(925, 624)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(65, 37)
        Me.chkSelectAll.TabIndex = 115
        Me.chkSelectAll.Text = "All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.Lime
        Me.lblTime.Location = New System.Drawing.Point(772, 555)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(45, 33)
        Me.lblTime.TabIndex = 117
        Me.lblTime.Text = "30"
        '
        'ScrTime
        '
        Me.ScrTime.Location = New System.Drawing.Point(782, 599)
        Me.ScrTime.Maximum = 70
        Me.ScrTime.Minimum = 1
        Me.ScrTime.Name = "ScrTime"
        Me.ScrTime.Size = New System.Drawing.Size(26, 122)
        Me.ScrTime.TabIndex = 118
        Me.ScrTime.Value = 30
        '
        'chkAuto
        '
        Me.chkAuto.AutoSize = True
        Me.chkAuto.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAuto.ForeColor = System.Drawing.Color.Lime
        Me.chkAuto.Location = New System.Drawing.Point(756, 521)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(86, 37)
        Me.chkAuto.TabIndex = 119
        Me.chkAuto.Text = "Auto"
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'lblsquared3
        '
        Me.lblsquared3.AutoSize = True
        Me.lblsquared3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsquared3.ForeColor = System.Drawing.Color.Lime
        Me.lblsquared3.Location = New System.Drawing.Point(1166, 631)
        Me.lblsquared3.Name = "lblsquared3"
        Me.lblsquared3.Size = New System.Drawing.Size(13, 13)
        Me.lblsquared3.TabIndex = 120
        Me.lblsquared3.Text = "2"
        '
        'chkEquations
        '
        Me.chkEquations.AutoSize = True
        Me.chkEquations.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEquations.ForeColor = System.Drawing.Color.Lime
        Me.chkEquations.Location = New System.Drawing.Point(844, 525)
        Me.chkEquations.Name = "chkEquations"
        Me.chkEquations.Size = New System.Drawing.Size(140, 37)
        Me.chkEquations.TabIndex = 121
        Me.chkEquations.Text = "Equations"
        Me.chkEquations.UseVisualStyleBackColor = True
        '
        'chkSubstitute
        '
        Me.chkSubstitute.AutoSize = True
        Me.chkSubstitute.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubstitute.ForeColor = System.Drawing.Color.Lime
        Me.chkSubstitute.Location = New System.Drawing.Point(844, 557)
        Me.chkSubstitute.Name = "chkSubstitute"
        Me.chkSubstitute.Size = New System.Drawing.Size(151, 37)
        Me.chkSubstitute.TabIndex = 122
        Me.chkSubstitute.Text = "Substitute"
        Me.chkSubstitute.UseVisualStyleBackColor = True
        '
        'chkAllowNegative
        '
        Me.chkAllowNegative.AutoSize = True
        Me.chkAllowNegative.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllowNegative.ForeColor = System.Drawing.Color.Lime
        Me.chkAllowNegative.Location = New System.Drawing.Point(844, 625)
        Me.chkAllowNegative.Name = "chkAllowNegative"
        Me.chkAllowNegative.Size = New System.Drawing.Size(79, 37)
        Me.chkAllowNegative.TabIndex = 123
        Me.chkAllowNegative.Text = "Neg"
        Me.chkAllowNegative.UseVisualStyleBackColor = True
        Me.chkAllowNegative.Visible = False
        '
        'lblx1
        '
        Me.lblx1.BackColor = System.Drawing.Color.Black
        Me.lblx1.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx1.ForeColor = System.Drawing.Color.Yellow
        Me.lblx1.Location = New System.Drawing.Point(54, 4)
        Me.lblx1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx1.Name = "lblx1"
        Me.lblx1.Size = New System.Drawing.Size(144, 50)
        Me.lblx1.TabIndex = 124
        Me.lblx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx1.Visible = False
        '
        'lblx3
        '
        Me.lblx3.BackColor = System.Drawing.Color.Black
        Me.lblx3.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx3.ForeColor = System.Drawing.Color.Yellow
        Me.lblx3.Location = New System.Drawing.Point(54, 116)
        Me.lblx3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx3.Name = "lblx3"
        Me.lblx3.Size = New System.Drawing.Size(148, 50)
        Me.lblx3.TabIndex = 126
        Me.lblx3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx3.Visible = False
        '
        'lblx13
        '
        Me.lblx13.BackColor = System.Drawing.Color.Black
        Me.lblx13.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx13.ForeColor = System.Drawing.Color.Yellow
        Me.lblx13.Location = New System.Drawing.Point(690, 172)
        Me.lblx13.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx13.Name = "lblx13"
        Me.lblx13.Size = New System.Drawing.Size(144, 50)
        Me.lblx13.TabIndex = 127
        Me.lblx13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx13.Visible = False
        '
        'lblx12
        '
        Me.lblx12.BackColor = System.Drawing.Color.Black
        Me.lblx12.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx12.ForeColor = System.Drawing.Color.Yellow
        Me.lblx12.Location = New System.Drawing.Point(690, 116)
        Me.lblx12.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx12.Name = "lblx12"
        Me.lblx12.Size = New System.Drawing.Size(144, 50)
        Me.lblx12.TabIndex = 128
        Me.lblx12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx12.Visible = False
        '
        'lblx11
        '
        Me.lblx11.BackColor = System.Drawing.Color.Black
        Me.lblx11.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx11.ForeColor = System.Drawing.Color.Yellow
        Me.lblx11.Location = New System.Drawing.Point(690, 60)
        Me.lblx11.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx11.Name = "lblx11"
        Me.lblx11.Size = New System.Drawing.Size(144, 50)
        Me.lblx11.TabIndex = 129
        Me.lblx11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx11.Visible = False
        '
        'lblx10
        '
        Me.lblx10.BackColor = System.Drawing.Color.Black
        Me.lblx10.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx10.ForeColor = System.Drawing.Color.Yellow
        Me.lblx10.Location = New System.Drawing.Point(690, 4)
        Me.lblx10.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx10.Name = "lblx10"
        Me.lblx10.Size = New System.Drawing.Size(144, 50)
        Me.lblx10.TabIndex = 130
        Me.lblx10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx10.Visible = False
        '
        'lblx9
        '
        Me.lblx9.BackColor = System.Drawing.Color.Black
        Me.lblx9.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx9.ForeColor = System.Drawing.Color.Yellow
        Me.lblx9.Location = New System.Drawing.Point(54, 452)
        Me.lblx9.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx9.Name = "lblx9"
        Me.lblx9.Size = New System.Drawing.Size(150, 50)
        Me.lblx9.TabIndex = 131
        Me.lblx9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx9.Visible = False
        '
        'lblx8
        '
        Me.lblx8.BackColor = System.Drawing.Color.Black
        Me.lblx8.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx8.ForeColor = System.Drawing.Color.Yellow
        Me.lblx8.Location = New System.Drawing.Point(54, 396)
        Me.lblx8.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx8.Name = "lblx8"
        Me.lblx8.Size = New System.Drawing.Size(148, 50)
        Me.lblx8.TabIndex = 132
        Me.lblx8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx8.Visible = False
        '
        'lblx7
        '
        Me.lblx7.BackColor = System.Drawing.Color.Black
        Me.lblx7.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx7.ForeColor = System.Drawing.Color.Yellow
        Me.lblx7.Location = New System.Drawing.Point(54, 340)
        Me.lblx7.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx7.Name = "lblx7"
        Me.lblx7.Size = New System.Drawing.Size(150, 50)
        Me.lblx7.TabIndex = 133
        Me.lblx7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx7.Visible = False
        '
        'lblx6
        '
        Me.lblx6.BackColor = System.Drawing.Color.Black
        Me.lblx6.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx6.ForeColor = System.Drawing.Color.Yellow
        Me.lblx6.Location = New System.Drawing.Point(54, 284)
        Me.lblx6.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx6.Name = "lblx6"
        Me.lblx6.Size = New System.Drawing.Size(148, 50)
        Me.lblx6.TabIndex = 134
        Me.lblx6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx6.Visible = False
        '
        'lblx5
        '
        Me.lblx5.BackColor = System.Drawing.Color.Black
        Me.lblx5.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx5.ForeColor = System.Drawing.Color.Yellow
        Me.lblx5.Location = New System.Drawing.Point(54, 228)
        Me.lblx5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx5.Name = "lblx5"
        Me.lblx5.Size = New System.Drawing.Size(148, 50)
        Me.lblx5.TabIndex = 135
        Me.lblx5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx5.Visible = False
        '
        'lblx4
        '
        Me.lblx4.BackColor = System.Drawing.Color.Black
        Me.lblx4.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx4.ForeColor = System.Drawing.Color.Yellow
        Me.lblx4.Location = New System.Drawing.Point(54, 172)
        Me.lblx4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx4.Name = "lblx4"
        Me.lblx4.Size = New System.Drawing.Size(148, 50)
        Me.lblx4.TabIndex = 136
        Me.lblx4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx4.Visible = False
        '
        'lblx16
        '
        Me.lblx16.BackColor = System.Drawing.Color.Black
        Me.lblx16.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx16.ForeColor = System.Drawing.Color.Yellow
        Me.lblx16.Location = New System.Drawing.Point(690, 340)
        Me.lblx16.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx16.Name = "lblx16"
        Me.lblx16.Size = New System.Drawing.Size(144, 50)
        Me.lblx16.TabIndex = 137
        Me.lblx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx16.Visible = False
        '
        'lblx17
        '
        Me.lblx17.BackColor = System.Drawing.Color.Black
        Me.lblx17.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx17.ForeColor = System.Drawing.Color.Yellow
        Me.lblx17.Location = New System.Drawing.Point(690, 396)
        Me.lblx17.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx17.Name = "lblx17"
        Me.lblx17.Size = New System.Drawing.Size(144, 50)
        Me.lblx17.TabIndex = 138
        Me.lblx17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx17.Visible = False
        '
        'lblx18
        '
        Me.lblx18.BackColor = System.Drawing.Color.Black
        Me.lblx18.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx18.ForeColor = System.Drawing.Color.Yellow
        Me.lblx18.Location = New System.Drawing.Point(690, 452)
        Me.lblx18.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx18.Name = "lblx18"
        Me.lblx18.Size = New System.Drawing.Size(144, 50)
        Me.lblx18.TabIndex = 139
        Me.lblx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx18.Visible = False
        '
        'lblx15
        '
        Me.lblx15.BackColor = System.Drawing.Color.Black
        Me.lblx15.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx15.ForeColor = System.Drawing.Color.Yellow
        Me.lblx15.Location = New System.Drawing.Point(690, 284)
        Me.lblx15.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx15.Name = "lblx15"
        Me.lblx15.Size = New System.Drawing.Size(144, 50)
        Me.lblx15.TabIndex = 140
        Me.lblx15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx15.Visible = False
        '
        'lblx14
        '
        Me.lblx14.BackColor = System.Drawing.Color.Black
        Me.lblx14.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx14.ForeColor = System.Drawing.Color.Yellow
        Me.lblx14.Location = New System.Drawing.Point(690, 228)
        Me.lblx14.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx14.Name = "lblx14"
        Me.lblx14.Size = New System.Drawing.Size(144, 50)
        Me.lblx14.TabIndex = 141
        Me.lblx14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx14.Visible = False
        '
        'lblx2
        '
        Me.lblx2.BackColor = System.Drawing.Color.Black
        Me.lblx2.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx2.ForeColor = System.Drawing.Color.Yellow
        Me.lblx2.Location = New System.Drawing.Point(54, 60)
        Me.lblx2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.lblx2.Name = "lblx2"
        Me.lblx2.Size = New System.Drawing.Size(146, 50)
        Me.lblx2.TabIndex = 142
        Me.lblx2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblx2.Visible = False
        '
        'lblSquared4
        '
        Me.lblSquared4.AutoSize = True
        Me.lblSquared4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquared4.ForeColor = System.Drawing.Color.Lime
        Me.lblSquared4.Location = New System.Drawing.Point(1166, 521)
        Me.lblSquared4.Name = "lblSquared4"
        Me.lblSquared4.Size = New System.Drawing.Size(13, 13)
        Me.lblSquared4.TabIndex = 143
        Me.lblSquared4.Text = "2"
        Me.lblSquared4.Visible = False
        '
        'chkPercentage
        '
        Me.chkPercentage.AutoSize = True
        Me.chkPercentage.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPercentage.ForeColor = System.Drawing.Color.Lime
        Me.chkPercentage.Location = New System.Drawing.Point(844, 592)
        Me.chkPercentage.Name = "chkPercentage"
        Me.chkPercentage.Size = New System.Drawing.Size(119, 37)
        Me.chkPercentage.TabIndex = 144
        Me.chkPercentage.Text = "Percent"
        Me.chkPercentage.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 778)
        Me.Controls.Add(Me.chkPercentage)
        Me.Controls.Add(Me.lblSquared4)
        Me.Controls.Add(Me.lblx2)
        Me.Controls.Add(Me.lblx14)
        Me.Controls.Add(Me.lblx15)
        Me.Controls.Add(Me.lblx18)
        Me.Controls.Add(Me.lblx17)
        Me.Controls.Add(Me.lblx16)
        Me.Controls.Add(Me.lblx4)
        Me.Controls.Add(Me.lblx5)
        Me.Controls.Add(Me.lblx6)
        Me.Controls.Add(Me.lblx7)
        Me.Controls.Add(Me.lblx8)
        Me.Controls.Add(Me.lblx9)
        Me.Controls.Add(Me.lblx10)
        Me.Controls.Add(Me.lblx11)
        Me.Controls.Add(Me.lblx12)
        Me.Controls.Add(Me.lblx13)
        Me.Controls.Add(Me.lblx3)
        Me.Controls.Add(Me.chkAllowNegative)
        Me.Controls.Add(Me.chkSubstitute)
        Me.Controls.Add(Me.chkEquations)
        Me.Controls.Add(Me.lblsquared3)
        Me.Controls.Add(Me.chkAuto)
        Me.Controls.Add(Me.ScrTime)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.lblcubed)
        Me.Controls.Add(Me.chk10)
        Me.Controls.Add(Me.lblsquared2)
        Me.Controls.Add(Me.chk9)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.lblsquared1)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.lbltwo18)
        Me.Controls.Add(Me.lblQuestion18)
        Me.Controls.Add(Me.lbltwo17)
        Me.Controls.Add(Me.lblQuestion17)
        Me.Controls.Add(Me.lbltwo16)
        Me.Controls.Add(Me.lblQuestion16)
        Me.Controls.Add(Me.lbltwo15)
        Me.Controls.Add(Me.lblQuestion15)
        Me.Controls.Add(Me.lbltwo14)
        Me.Controls.Add(Me.lblQuestion14)
        Me.Controls.Add(Me.lbltwo13)
        Me.Controls.Add(Me.lblQuestion13)
        Me.Controls.Add(Me.lbltwo12)
        Me.Controls.Add(Me.lblQuestion12)
        Me.Controls.Add(Me.lbltwo11)
        Me.Controls.Add(Me.lblQuestion11)
        Me.Controls.Add(Me.lbltwo10)
        Me.Controls.Add(Me.lblQuestion10)
        Me.Controls.Add(Me.lbltwo9)
        Me.Controls.Add(Me.lblQuestion9)
        Me.Controls.Add(Me.lbltwo8)
        Me.Controls.Add(Me.lblQuestion8)
        Me.Controls.Add(Me.lbltwo7)
        Me.Controls.Add(Me.lblQuestion7)
        Me.Controls.Add(Me.lbltwo6)
        Me.Controls.Add(Me.lblQuestion6)
        Me.Controls.Add(Me.lbltwo5)
        Me.Controls.Add(Me.lblQuestion5)
        Me.Controls.Add(Me.lbltwo4)
        Me.Controls.Add(Me.lblQuestion4)
        Me.Controls.Add(Me.lbltwo3)
        Me.Controls.Add(Me.lblQuestion3)
        Me.Controls.Add(Me.lbltwo2)
        Me.Controls.Add(Me.lblQuestion2)
        Me.Controls.Add(Me.lbltwo1)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.btnShowAnswers)
        Me.Controls.Add(Me.lbl18)
        Me.Controls.Add(Me.lbl17)
        Me.Controls.Add(Me.lbl16)
        Me.Controls.Add(Me.lbl15)
        Me.Controls.Add(Me.lbl14)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl09)
        Me.Controls.Add(Me.lbl08)
        Me.Controls.Add(Me.lbl07)
        Me.Controls.Add(Me.lbl06)
        Me.Controls.Add(Me.lbl05)
        Me.Controls.Add(Me.lbl04)
        Me.Controls.Add(Me.lbl03)
        Me.Controls.Add(Me.lbl02)
        Me.Controls.Add(Me.lbl01)
        Me.Controls.Add(Me.lblQuestion1)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.lblx1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Equations Bingo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
