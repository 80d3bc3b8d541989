<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class weditor
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t5 = New System.Windows.Forms.TextBox
        Me.t6 = New System.Windows.Forms.TextBox
        Me.t7 = New System.Windows.Forms.TextBox
        Me.t8 = New System.Windows.Forms.TextBox
        Me.t9 = New System.Windows.Forms.TextBox
        Me.t10 = New System.Windows.Forms.TextBox
        Me.t31 = New System.Windows.Forms.TextBox
        Me.t1 = New System.Windows.Forms.TextBox
        Me.t32 = New System.Windows.Forms.TextBox
        Me.t34 = New System.Windows.Forms.TextBox
        Me.t11 = New System.Windows.Forms.TextBox
        Me.t33 = New System.Windows.Forms.TextBox
        Me.t20 = New System.Windows.Forms.TextBox
        Me.t19 = New System.Windows.Forms.TextBox
        Me.t18 = New System.Windows.Forms.TextBox
        Me.t17 = New System.Windows.Forms.TextBox
        Me.t16 = New System.Windows.Forms.TextBox
        Me.t15 = New System.Windows.Forms.TextBox
        Me.t14 = New System.Windows.Forms.TextBox
        Me.t13 = New System.Windows.Forms.TextBox
        Me.t12 = New System.Windows.Forms.TextBox
        Me.t36 = New System.Windows.Forms.TextBox
        Me.t21 = New System.Windows.Forms.TextBox
        Me.t35 = New System.Windows.Forms.TextBox
        Me.t30 = New System.Windows.Forms.TextBox
        Me.t29 = New System.Windows.Forms.TextBox
        Me.t28 = New System.Windows.Forms.TextBox
        Me.t27 = New System.Windows.Forms.TextBox
        Me.t26 = New System.Windows.Forms.TextBox
        Me.t25 = New System.Windows.Forms.TextBox
        Me.t24 = New System.Windows.Forms.TextBox
        Me.t23 = New System.Windows.Forms.TextBox
        Me.t22 = New System.Windows.Forms.TextBox
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl20 = New System.Windows.Forms.Label
        Me.lbl30 = New System.Windows.Forms.Label
        Me.lbl40 = New System.Windows.Forms.Label
        Me.lbl50 = New System.Windows.Forms.Label
        Me.lbl60 = New System.Windows.Forms.Label
        Me.lbl70 = New System.Windows.Forms.Label
        Me.lbl80 = New System.Windows.Forms.Label
        Me.lbl90 = New System.Windows.Forms.Label
        Me.lbl100 = New System.Windows.Forms.Label
        Me.lblsw = New System.Windows.Forms.Label
        Me.lblwed = New System.Windows.Forms.Label
        Me.lblaw = New System.Windows.Forms.Label
        Me.lblpw = New System.Windows.Forms.Label
        Me.lbladddis = New System.Windows.Forms.Label
        Me.lblro = New System.Windows.Forms.Label
        Me.lblbu = New System.Windows.Forms.Label
        Me.butclose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        't2
        '
        Me.t2.Location = New System.Drawing.Point(59, 49)
        Me.t2.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(40, 20)
        Me.t2.TabIndex = 2
        '
        't3
        '
        Me.t3.Location = New System.Drawing.Point(59, 71)
        Me.t3.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(40, 20)
        Me.t3.TabIndex = 3
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(59, 93)
        Me.t4.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(40, 20)
        Me.t4.TabIndex = 4
        '
        't5
        '
        Me.t5.Location = New System.Drawing.Point(59, 115)
        Me.t5.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(40, 20)
        Me.t5.TabIndex = 5
        '
        't6
        '
        Me.t6.Location = New System.Drawing.Point(59, 137)
        Me.t6.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(40, 20)
        Me.t6.TabIndex = 6
        '
        't7
        '
        Me.t7.Location = New System.Drawing.Point(59, 159)
        Me.t7.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(40, 20)
        Me.t7.TabIndex = 7
        '
        't8
        '
        Me.t8.Location = New System.Drawing.Point(59, 181)
        Me.t8.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(40, 20)
        Me.t8.TabIndex = 8
        '
        't9
        '
        Me.t9.Location = New System.Drawing.Point(59, 203)
        Me.t9.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(40, 20)
        Me.t9.TabIndex = 9
        '
        't10
        '
        Me.t10.Location = New System.Drawing.Point(59, 225)
        Me.t10.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(40, 20)
        Me.t10.TabIndex = 10
        '
        't31
        '
        Me.t31.Location = New System.Drawing.Point(59, 281)
        Me.t31.Margin = New System.Windows.Forms.Padding(90, 0, 0, 2)
        Me.t31.Name = "t31"
        Me.t31.Size = New System.Drawing.Size(40, 20)
        Me.t31.TabIndex = 31
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(59, 27)
        Me.t1.Margin = New System.Windows.Forms.Padding(5, 0, 0, 2)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(40, 20)
        Me.t1.TabIndex = 1
        '
        't32
        '
        Me.t32.Location = New System.Drawing.Point(59, 303)
        Me.t32.Margin = New System.Windows.Forms.Padding(90, 0, 0, 2)
        Me.t32.Name = "t32"
        Me.t32.Size = New System.Drawing.Size(40, 20)
        Me.t32.TabIndex = 32
        '
        't34
        '
        Me.t34.Location = New System.Drawing.Point(109, 303)
        Me.t34.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t34.Name = "t34"
        Me.t34.Size = New System.Drawing.Size(40, 20)
        Me.t34.TabIndex = 34
        '
        't11
        '
        Me.t11.Location = New System.Drawing.Point(109, 27)
        Me.t11.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(40, 20)
        Me.t11.TabIndex = 11
        '
        't33
        '
        Me.t33.Location = New System.Drawing.Point(109, 281)
        Me.t33.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t33.Name = "t33"
        Me.t33.Size = New System.Drawing.Size(40, 20)
        Me.t33.TabIndex = 33
        '
        't20
        '
        Me.t20.Location = New System.Drawing.Point(109, 225)
        Me.t20.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(40, 20)
        Me.t20.TabIndex = 20
        '
        't19
        '
        Me.t19.Location = New System.Drawing.Point(109, 203)
        Me.t19.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t19.Name = "t19"
        Me.t19.Size = New System.Drawing.Size(40, 20)
        Me.t19.TabIndex = 19
        '
        't18
        '
        Me.t18.Location = New System.Drawing.Point(109, 181)
        Me.t18.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(40, 20)
        Me.t18.TabIndex = 18
        '
        't17
        '
        Me.t17.Location = New System.Drawing.Point(109, 159)
        Me.t17.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t17.Name = "t17"
        Me.t17.Size = New System.Drawing.Size(40, 20)
        Me.t17.TabIndex = 17
        '
        't16
        '
        Me.t16.Location = New System.Drawing.Point(109, 137)
        Me.t16.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(40, 20)
        Me.t16.TabIndex = 16
        '
        't15
        '
        Me.t15.Location = New System.Drawing.Point(109, 115)
        Me.t15.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t15.Name = "t15"
        Me.t15.Size = New System.Drawing.Size(40, 20)
        Me.t15.TabIndex = 15
        '
        't14
        '
        Me.t14.Location = New System.Drawing.Point(109, 93)
        Me.t14.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(40, 20)
        Me.t14.TabIndex = 14
        '
        't13
        '
        Me.t13.Location = New System.Drawing.Point(109, 71)
        Me.t13.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t13.Name = "t13"
        Me.t13.Size = New System.Drawing.Size(40, 20)
        Me.t13.TabIndex = 13
        '
        't12
        '
        Me.t12.Location = New System.Drawing.Point(109, 49)
        Me.t12.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(40, 20)
        Me.t12.TabIndex = 12
        '
        't36
        '
        Me.t36.Location = New System.Drawing.Point(159, 303)
        Me.t36.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t36.Name = "t36"
        Me.t36.Size = New System.Drawing.Size(40, 20)
        Me.t36.TabIndex = 36
        '
        't21
        '
        Me.t21.Location = New System.Drawing.Point(159, 27)
        Me.t21.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t21.Name = "t21"
        Me.t21.Size = New System.Drawing.Size(40, 20)
        Me.t21.TabIndex = 21
        '
        't35
        '
        Me.t35.Location = New System.Drawing.Point(159, 281)
        Me.t35.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t35.Name = "t35"
        Me.t35.Size = New System.Drawing.Size(40, 20)
        Me.t35.TabIndex = 35
        '
        't30
        '
        Me.t30.Location = New System.Drawing.Point(159, 225)
        Me.t30.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t30.Name = "t30"
        Me.t30.Size = New System.Drawing.Size(40, 20)
        Me.t30.TabIndex = 30
        '
        't29
        '
        Me.t29.Location = New System.Drawing.Point(159, 203)
        Me.t29.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t29.Name = "t29"
        Me.t29.Size = New System.Drawing.Size(40, 20)
        Me.t29.TabIndex = 29
        '
        't28
        '
        Me.t28.Location = New System.Drawing.Point(159, 181)
        Me.t28.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t28.Name = "t28"
        Me.t28.Size = New System.Drawing.Size(40, 20)
        Me.t28.TabIndex = 28
        '
        't27
        '
        Me.t27.Location = New System.Drawing.Point(159, 159)
        Me.t27.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t27.Name = "t27"
        Me.t27.Size = New System.Drawing.Size(40, 20)
        Me.t27.TabIndex = 27
        '
        't26
        '
        Me.t26.Location = New System.Drawing.Point(159, 137)
        Me.t26.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t26.Name = "t26"
        Me.t26.Size = New System.Drawing.Size(40, 20)
        Me.t26.TabIndex = 26
        '
        't25
        '
        Me.t25.Location = New System.Drawing.Point(159, 115)
        Me.t25.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t25.Name = "t25"
        Me.t25.Size = New System.Drawing.Size(40, 20)
        Me.t25.TabIndex = 25
        '
        't24
        '
        Me.t24.Location = New System.Drawing.Point(159, 93)
        Me.t24.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t24.Name = "t24"
        Me.t24.Size = New System.Drawing.Size(40, 20)
        Me.t24.TabIndex = 24
        '
        't23
        '
        Me.t23.Location = New System.Drawing.Point(159, 71)
        Me.t23.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t23.Name = "t23"
        Me.t23.Size = New System.Drawing.Size(40, 20)
        Me.t23.TabIndex = 23
        '
        't22
        '
        Me.t22.Location = New System.Drawing.Point(159, 49)
        Me.t22.Margin = New System.Windows.Forms.Padding(10, 0, 0, 2)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(40, 20)
        Me.t22.TabIndex = 22
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Location = New System.Drawing.Point(9, 30)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(39, 13)
        Me.lbl10.TabIndex = 36
        Me.lbl10.Text = "10 % ="
        '
        'lbl20
        '
        Me.lbl20.AutoSize = True
        Me.lbl20.Location = New System.Drawing.Point(9, 52)
        Me.lbl20.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(39, 13)
        Me.lbl20.TabIndex = 37
        Me.lbl20.Text = "20 % ="
        '
        'lbl30
        '
        Me.lbl30.AutoSize = True
        Me.lbl30.Location = New System.Drawing.Point(9, 74)
        Me.lbl30.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(39, 13)
        Me.lbl30.TabIndex = 38
        Me.lbl30.Text = "30 % ="
        '
        'lbl40
        '
        Me.lbl40.AutoSize = True
        Me.lbl40.Location = New System.Drawing.Point(9, 96)
        Me.lbl40.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(39, 13)
        Me.lbl40.TabIndex = 39
        Me.lbl40.Text = "40 % ="
        '
        'lbl50
        '
        Me.lbl50.AutoSize = True
        Me.lbl50.Location = New System.Drawing.Point(9, 118)
        Me.lbl50.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(39, 13)
        Me.lbl50.TabIndex = 40
        Me.lbl50.Text = "50 % ="
        '
        'lbl60
        '
        Me.lbl60.AutoSize = True
        Me.lbl60.Location = New System.Drawing.Point(9, 140)
        Me.lbl60.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl60.Name = "lbl60"
        Me.lbl60.Size = New System.Drawing.Size(39, 13)
        Me.lbl60.TabIndex = 41
        Me.lbl60.Text = "60 % ="
        '
        'lbl70
        '
        Me.lbl70.AutoSize = True
        Me.lbl70.Location = New System.Drawing.Point(9, 162)
        Me.lbl70.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(39, 13)
        Me.lbl70.TabIndex = 42
        Me.lbl70.Text = "70 % ="
        '
        'lbl80
        '
        Me.lbl80.AutoSize = True
        Me.lbl80.Location = New System.Drawing.Point(9, 184)
        Me.lbl80.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl80.Name = "lbl80"
        Me.lbl80.Size = New System.Drawing.Size(39, 13)
        Me.lbl80.TabIndex = 43
        Me.lbl80.Text = "80 % ="
        '
        'lbl90
        '
        Me.lbl90.AutoSize = True
        Me.lbl90.Location = New System.Drawing.Point(9, 206)
        Me.lbl90.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl90.Name = "lbl90"
        Me.lbl90.Size = New System.Drawing.Size(39, 13)
        Me.lbl90.TabIndex = 44
        Me.lbl90.Text = "90 % ="
        '
        'lbl100
        '
        Me.lbl100.AutoSize = True
        Me.lbl100.Location = New System.Drawing.Point(9, 228)
        Me.lbl100.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(45, 13)
        Me.lbl100.TabIndex = 45
        Me.lbl100.Text = "100 % ="
        '
        'lblsw
        '
        Me.lblsw.AutoSize = True
        Me.lblsw.Location = New System.Drawing.Point(56, 9)
        Me.lblsw.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblsw.Name = "lblsw"
        Me.lblsw.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsw.Size = New System.Drawing.Size(30, 13)
        Me.lblsw.TabIndex = 46
        Me.lblsw.Text = "SW"
        '
        'lblwed
        '
        Me.lblwed.AutoSize = True
        Me.lblwed.Location = New System.Drawing.Point(9, 9)
        Me.lblwed.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblwed.Name = "lblwed"
        Me.lblwed.Size = New System.Drawing.Size(45, 13)
        Me.lblwed.TabIndex = 47
        Me.lblwed.Text = "Wedge:"
        '
        'lblaw
        '
        Me.lblaw.AutoSize = True
        Me.lblaw.Location = New System.Drawing.Point(106, 9)
        Me.lblaw.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblaw.Name = "lblaw"
        Me.lblaw.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblaw.Size = New System.Drawing.Size(30, 13)
        Me.lblaw.TabIndex = 48
        Me.lblaw.Text = "AW"
        '
        'lblpw
        '
        Me.lblpw.AutoSize = True
        Me.lblpw.Location = New System.Drawing.Point(156, 9)
        Me.lblpw.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblpw.Name = "lblpw"
        Me.lblpw.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpw.Size = New System.Drawing.Size(30, 13)
        Me.lblpw.TabIndex = 49
        Me.lblpw.Text = "PW"
        '
        'lbladddis
        '
        Me.lbladddis.AutoSize = True
        Me.lbladddis.Location = New System.Drawing.Point(9, 256)
        Me.lbladddis.Margin = New System.Windows.Forms.Padding(0, 15, 0, 15)
        Me.lbladddis.Name = "lbladddis"
        Me.lbladddis.Size = New System.Drawing.Size(78, 13)
        Me.lbladddis.TabIndex = 50
        Me.lbladddis.Text = "Addendvalues:"
        '
        'lblro
        '
        Me.lblro.AutoSize = True
        Me.lblro.Location = New System.Drawing.Point(9, 284)
        Me.lblro.Margin = New System.Windows.Forms.Padding(0)
        Me.lblro.Name = "lblro"
        Me.lblro.Size = New System.Drawing.Size(42, 13)
        Me.lblro.TabIndex = 51
        Me.lblro.Text = "Rough:"
        '
        'lblbu
        '
        Me.lblbu.AutoSize = True
        Me.lblbu.Location = New System.Drawing.Point(9, 306)
        Me.lblbu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblbu.Name = "lblbu"
        Me.lblbu.Size = New System.Drawing.Size(44, 13)
        Me.lblbu.TabIndex = 52
        Me.lblbu.Text = "Bunker:"
        '
        'butclose
        '
        Me.butclose.Location = New System.Drawing.Point(74, 330)
        Me.butclose.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.butclose.Name = "butclose"
        Me.butclose.Size = New System.Drawing.Size(125, 25)
        Me.butclose.TabIndex = 53
        Me.butclose.Text = "Close"
        Me.butclose.UseVisualStyleBackColor = True
        '
        'weditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(208, 364)
        Me.Controls.Add(Me.butclose)
        Me.Controls.Add(Me.lblbu)
        Me.Controls.Add(Me.lblro)
        Me.Controls.Add(Me.lbladddis)
        Me.Controls.Add(Me.lblpw)
        Me.Controls.Add(Me.lblaw)
        Me.Controls.Add(Me.lblwed)
        Me.Controls.Add(Me.lblsw)
        Me.Controls.Add(Me.lbl100)
        Me.Controls.Add(Me.lbl90)
        Me.Controls.Add(Me.lbl80)
        Me.Controls.Add(Me.lbl70)
        Me.Controls.Add(Me.lbl60)
        Me.Controls.Add(Me.lbl50)
        Me.Controls.Add(Me.lbl40)
        Me.Controls.Add(Me.lbl30)
        Me.Controls.Add(Me.lbl20)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.t36)
        Me.Controls.Add(Me.t21)
        Me.Controls.Add(Me.t35)
        Me.Controls.Add(Me.t30)
        Me.Controls.Add(Me.t29)
        Me.Controls.Add(Me.t28)
        Me.Controls.Add(Me.t27)
        Me.Controls.Add(Me.t26)
        Me.Controls.Add(Me.t25)
        Me.Controls.Add(Me.t24)
        Me.Controls.Add(Me.t23)
        Me.Controls.Add(Me.t22)
        Me.Controls.Add(Me.t34)
        Me.Controls.Add(Me.t11)
        Me.Controls.Add(Me.t33)
        Me.Controls.Add(Me.t20)
        Me.Controls.Add(Me.t19)
        Me.Controls.Add(Me.t18)
        Me.Controls.Add(Me.t17)
        Me.Controls.Add(Me.t16)
        Me.Controls.Add(Me.t15)
        Me.Controls.Add(Me.t14)
        Me.Controls.Add(Me.t13)
        Me.Controls.Add(Me.t12)
        Me.Controls.Add(Me.t32)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.t31)
        Me.Controls.Add(Me.t10)
        Me.Controls.Add(Me.t9)
        Me.Controls.Add(Me.t8)
        Me.Controls.Add(Me.t7)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.t2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "weditor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "weditor"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl60 As System.Windows.Forms.Label
    Friend WithEvents lbl70 As System.Windows.Forms.Label
    Friend WithEvents lbl80 As System.Windows.Forms.Label
    Friend WithEvents lbl90 As System.Windows.Forms.Label
    Friend WithEvents lbl100 As System.Windows.Forms.Label
    Friend WithEvents lblsw As System.Windows.Forms.Label
    Friend WithEvents lblwed As System.Windows.Forms.Label
    Friend WithEvents lblaw As System.Windows.Forms.Label
    Friend WithEvents lblpw As System.Windows.Forms.Label
    Friend WithEvents lblro As System.Windows.Forms.Label
    Friend WithEvents lblbu As System.Windows.Forms.Label
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents t7 As System.Windows.Forms.TextBox
    Friend WithEvents t8 As System.Windows.Forms.TextBox
    Friend WithEvents t9 As System.Windows.Forms.TextBox
    Friend WithEvents t10 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents t12 As System.Windows.Forms.TextBox
    Friend WithEvents t13 As System.Windows.Forms.TextBox
    Friend WithEvents t14 As System.Windows.Forms.TextBox
    Friend WithEvents t15 As System.Windows.Forms.TextBox
    Friend WithEvents t16 As System.Windows.Forms.TextBox
    Friend WithEvents t17 As System.Windows.Forms.TextBox
    Friend WithEvents t18 As System.Windows.Forms.TextBox
    Friend WithEvents t19 As System.Windows.Forms.TextBox
    Friend WithEvents t20 As System.Windows.Forms.TextBox
    Friend WithEvents t21 As System.Windows.Forms.TextBox
    Friend WithEvents t22 As System.Windows.Forms.TextBox
    Friend WithEvents t23 As System.Windows.Forms.TextBox
    Friend WithEvents t24 As System.Windows.Forms.TextBox
    Friend WithEvents t25 As System.Windows.Forms.TextBox
    Friend WithEvents t26 As System.Windows.Forms.TextBox
    Friend WithEvents t27 As System.Windows.Forms.TextBox
    Friend WithEvents t28 As System.Windows.Forms.TextBox
    Friend WithEvents t29 As System.Windows.Forms.TextBox
    Friend WithEvents t30 As System.Windows.Forms.TextBox
    Friend WithEvents t31 As System.Windows.Forms.TextBox
    Friend WithEvents t32 As System.Windows.Forms.TextBox
    Friend WithEvents t33 As System.Windows.Forms.TextBox
    Friend WithEvents t34 As System.Windows.Forms.TextBox
    Friend WithEvents t35 As System.Windows.Forms.TextBox
    Friend WithEvents t36 As System.Windows.Forms.TextBox
    Friend WithEvents butclose As System.Windows.Forms.Button
    Friend WithEvents lbladddis As System.Windows.Forms.Label
End Class
