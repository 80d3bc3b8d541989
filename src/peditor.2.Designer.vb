<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class peditor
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
        Me.computter = New System.Windows.Forms.ComboBox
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
        Me.t32 = New System.Windows.Forms.TextBox
        Me.t1 = New System.Windows.Forms.TextBox
        Me.t31 = New System.Windows.Forms.TextBox
        Me.t10 = New System.Windows.Forms.TextBox
        Me.t9 = New System.Windows.Forms.TextBox
        Me.t8 = New System.Windows.Forms.TextBox
        Me.t7 = New System.Windows.Forms.TextBox
        Me.t6 = New System.Windows.Forms.TextBox
        Me.t5 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t37 = New System.Windows.Forms.TextBox
        Me.t38 = New System.Windows.Forms.TextBox
        Me.t39 = New System.Windows.Forms.TextBox
        Me.t40 = New System.Windows.Forms.TextBox
        Me.butclose = New System.Windows.Forms.Button
        Me.l11 = New System.Windows.Forms.Label
        Me.l12 = New System.Windows.Forms.Label
        Me.l13 = New System.Windows.Forms.Label
        Me.l14 = New System.Windows.Forms.Label
        Me.l15 = New System.Windows.Forms.Label
        Me.l16 = New System.Windows.Forms.Label
        Me.l17 = New System.Windows.Forms.Label
        Me.l18 = New System.Windows.Forms.Label
        Me.l19 = New System.Windows.Forms.Label
        Me.l20 = New System.Windows.Forms.Label
        Me.l30 = New System.Windows.Forms.Label
        Me.l29 = New System.Windows.Forms.Label
        Me.l28 = New System.Windows.Forms.Label
        Me.l27 = New System.Windows.Forms.Label
        Me.l26 = New System.Windows.Forms.Label
        Me.l25 = New System.Windows.Forms.Label
        Me.l24 = New System.Windows.Forms.Label
        Me.l23 = New System.Windows.Forms.Label
        Me.l22 = New System.Windows.Forms.Label
        Me.l21 = New System.Windows.Forms.Label
        Me.l40 = New System.Windows.Forms.Label
        Me.l39 = New System.Windows.Forms.Label
        Me.l38 = New System.Windows.Forms.Label
        Me.l37 = New System.Windows.Forms.Label
        Me.l36 = New System.Windows.Forms.Label
        Me.l35 = New System.Windows.Forms.Label
        Me.l34 = New System.Windows.Forms.Label
        Me.l33 = New System.Windows.Forms.Label
        Me.l32 = New System.Windows.Forms.Label
        Me.l31 = New System.Windows.Forms.Label
        Me.l10 = New System.Windows.Forms.Label
        Me.l9 = New System.Windows.Forms.Label
        Me.l8 = New System.Windows.Forms.Label
        Me.l7 = New System.Windows.Forms.Label
        Me.l6 = New System.Windows.Forms.Label
        Me.l5 = New System.Windows.Forms.Label
        Me.l4 = New System.Windows.Forms.Label
        Me.l3 = New System.Windows.Forms.Label
        Me.l2 = New System.Windows.Forms.Label
        Me.l1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'computter
        '
        Me.computter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.computter.FormattingEnabled = True
        Me.computter.Location = New System.Drawing.Point(9, 237)
        Me.computter.Margin = New System.Windows.Forms.Padding(0)
        Me.computter.MaxDropDownItems = 6
        Me.computter.Name = "computter"
        Me.computter.Size = New System.Drawing.Size(230, 21)
        Me.computter.TabIndex = 0
        '
        't36
        '
        Me.t36.Location = New System.Drawing.Point(329, 119)
        Me.t36.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t36.Name = "t36"
        Me.t36.Size = New System.Drawing.Size(40, 20)
        Me.t36.TabIndex = 72
        '
        't21
        '
        Me.t21.Location = New System.Drawing.Point(239, 9)
        Me.t21.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t21.Name = "t21"
        Me.t21.Size = New System.Drawing.Size(40, 20)
        Me.t21.TabIndex = 57
        '
        't35
        '
        Me.t35.Location = New System.Drawing.Point(329, 97)
        Me.t35.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t35.Name = "t35"
        Me.t35.Size = New System.Drawing.Size(40, 20)
        Me.t35.TabIndex = 71
        '
        't30
        '
        Me.t30.Location = New System.Drawing.Point(239, 207)
        Me.t30.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t30.Name = "t30"
        Me.t30.Size = New System.Drawing.Size(40, 20)
        Me.t30.TabIndex = 66
        '
        't29
        '
        Me.t29.Location = New System.Drawing.Point(239, 185)
        Me.t29.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t29.Name = "t29"
        Me.t29.Size = New System.Drawing.Size(40, 20)
        Me.t29.TabIndex = 65
        '
        't28
        '
        Me.t28.Location = New System.Drawing.Point(239, 163)
        Me.t28.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t28.Name = "t28"
        Me.t28.Size = New System.Drawing.Size(40, 20)
        Me.t28.TabIndex = 64
        '
        't27
        '
        Me.t27.Location = New System.Drawing.Point(239, 141)
        Me.t27.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t27.Name = "t27"
        Me.t27.Size = New System.Drawing.Size(40, 20)
        Me.t27.TabIndex = 63
        '
        't26
        '
        Me.t26.Location = New System.Drawing.Point(239, 119)
        Me.t26.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t26.Name = "t26"
        Me.t26.Size = New System.Drawing.Size(40, 20)
        Me.t26.TabIndex = 62
        '
        't25
        '
        Me.t25.Location = New System.Drawing.Point(239, 97)
        Me.t25.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t25.Name = "t25"
        Me.t25.Size = New System.Drawing.Size(40, 20)
        Me.t25.TabIndex = 61
        '
        't24
        '
        Me.t24.Location = New System.Drawing.Point(239, 75)
        Me.t24.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t24.Name = "t24"
        Me.t24.Size = New System.Drawing.Size(40, 20)
        Me.t24.TabIndex = 60
        '
        't23
        '
        Me.t23.Location = New System.Drawing.Point(239, 53)
        Me.t23.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t23.Name = "t23"
        Me.t23.Size = New System.Drawing.Size(40, 20)
        Me.t23.TabIndex = 59
        '
        't22
        '
        Me.t22.Location = New System.Drawing.Point(239, 31)
        Me.t22.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(40, 20)
        Me.t22.TabIndex = 58
        '
        't34
        '
        Me.t34.Location = New System.Drawing.Point(329, 75)
        Me.t34.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t34.Name = "t34"
        Me.t34.Size = New System.Drawing.Size(40, 20)
        Me.t34.TabIndex = 70
        '
        't11
        '
        Me.t11.Location = New System.Drawing.Point(149, 9)
        Me.t11.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(40, 20)
        Me.t11.TabIndex = 47
        '
        't33
        '
        Me.t33.Location = New System.Drawing.Point(329, 53)
        Me.t33.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t33.Name = "t33"
        Me.t33.Size = New System.Drawing.Size(40, 20)
        Me.t33.TabIndex = 69
        '
        't20
        '
        Me.t20.Location = New System.Drawing.Point(149, 207)
        Me.t20.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(40, 20)
        Me.t20.TabIndex = 56
        '
        't19
        '
        Me.t19.Location = New System.Drawing.Point(149, 185)
        Me.t19.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t19.Name = "t19"
        Me.t19.Size = New System.Drawing.Size(40, 20)
        Me.t19.TabIndex = 55
        '
        't18
        '
        Me.t18.Location = New System.Drawing.Point(149, 163)
        Me.t18.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(40, 20)
        Me.t18.TabIndex = 54
        '
        't17
        '
        Me.t17.Location = New System.Drawing.Point(149, 141)
        Me.t17.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t17.Name = "t17"
        Me.t17.Size = New System.Drawing.Size(40, 20)
        Me.t17.TabIndex = 53
        '
        't16
        '
        Me.t16.Location = New System.Drawing.Point(149, 119)
        Me.t16.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(40, 20)
        Me.t16.TabIndex = 52
        '
        't15
        '
        Me.t15.Location = New System.Drawing.Point(149, 97)
        Me.t15.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t15.Name = "t15"
        Me.t15.Size = New System.Drawing.Size(40, 20)
        Me.t15.TabIndex = 51
        '
        't14
        '
        Me.t14.Location = New System.Drawing.Point(149, 75)
        Me.t14.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(40, 20)
        Me.t14.TabIndex = 50
        '
        't13
        '
        Me.t13.Location = New System.Drawing.Point(149, 53)
        Me.t13.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t13.Name = "t13"
        Me.t13.Size = New System.Drawing.Size(40, 20)
        Me.t13.TabIndex = 49
        '
        't12
        '
        Me.t12.Location = New System.Drawing.Point(149, 31)
        Me.t12.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(40, 20)
        Me.t12.TabIndex = 48
        '
        't32
        '
        Me.t32.Location = New System.Drawing.Point(329, 31)
        Me.t32.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t32.Name = "t32"
        Me.t32.Size = New System.Drawing.Size(40, 20)
        Me.t32.TabIndex = 68
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(59, 9)
        Me.t1.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(40, 20)
        Me.t1.TabIndex = 37
        '
        't31
        '
        Me.t31.Location = New System.Drawing.Point(329, 9)
        Me.t31.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t31.Name = "t31"
        Me.t31.Size = New System.Drawing.Size(40, 20)
        Me.t31.TabIndex = 67
        '
        't10
        '
        Me.t10.Location = New System.Drawing.Point(59, 207)
        Me.t10.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(40, 20)
        Me.t10.TabIndex = 46
        '
        't9
        '
        Me.t9.Location = New System.Drawing.Point(59, 185)
        Me.t9.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(40, 20)
        Me.t9.TabIndex = 45
        '
        't8
        '
        Me.t8.Location = New System.Drawing.Point(59, 163)
        Me.t8.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(40, 20)
        Me.t8.TabIndex = 44
        '
        't7
        '
        Me.t7.Location = New System.Drawing.Point(59, 141)
        Me.t7.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(40, 20)
        Me.t7.TabIndex = 43
        '
        't6
        '
        Me.t6.Location = New System.Drawing.Point(59, 119)
        Me.t6.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(40, 20)
        Me.t6.TabIndex = 42
        '
        't5
        '
        Me.t5.Location = New System.Drawing.Point(59, 97)
        Me.t5.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(40, 20)
        Me.t5.TabIndex = 41
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(59, 75)
        Me.t4.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(40, 20)
        Me.t4.TabIndex = 40
        '
        't3
        '
        Me.t3.Location = New System.Drawing.Point(59, 53)
        Me.t3.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(40, 20)
        Me.t3.TabIndex = 39
        '
        't2
        '
        Me.t2.Location = New System.Drawing.Point(59, 31)
        Me.t2.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(40, 20)
        Me.t2.TabIndex = 38
        '
        't37
        '
        Me.t37.Location = New System.Drawing.Point(329, 141)
        Me.t37.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t37.Name = "t37"
        Me.t37.Size = New System.Drawing.Size(40, 20)
        Me.t37.TabIndex = 73
        '
        't38
        '
        Me.t38.Location = New System.Drawing.Point(329, 163)
        Me.t38.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t38.Name = "t38"
        Me.t38.Size = New System.Drawing.Size(40, 20)
        Me.t38.TabIndex = 74
        '
        't39
        '
        Me.t39.Location = New System.Drawing.Point(329, 185)
        Me.t39.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t39.Name = "t39"
        Me.t39.Size = New System.Drawing.Size(40, 20)
        Me.t39.TabIndex = 75
        '
        't40
        '
        Me.t40.Location = New System.Drawing.Point(329, 207)
        Me.t40.Margin = New System.Windows.Forms.Padding(50, 0, 0, 2)
        Me.t40.Name = "t40"
        Me.t40.Size = New System.Drawing.Size(40, 20)
        Me.t40.TabIndex = 76
        '
        'butclose
        '
        Me.butclose.Location = New System.Drawing.Point(244, 233)
        Me.butclose.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.butclose.Name = "butclose"
        Me.butclose.Size = New System.Drawing.Size(125, 25)
        Me.butclose.TabIndex = 77
        Me.butclose.Text = "Close"
        Me.butclose.UseVisualStyleBackColor = True
        '
        'l11
        '
        Me.l11.AutoSize = True
        Me.l11.Location = New System.Drawing.Point(104, 12)
        Me.l11.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l11.Name = "l11"
        Me.l11.Size = New System.Drawing.Size(36, 13)
        Me.l11.TabIndex = 78
        Me.l11.Text = "11 y ="
        '
        'l12
        '
        Me.l12.AutoSize = True
        Me.l12.Location = New System.Drawing.Point(104, 34)
        Me.l12.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l12.Name = "l12"
        Me.l12.Size = New System.Drawing.Size(36, 13)
        Me.l12.TabIndex = 79
        Me.l12.Text = "12 y ="
        '
        'l13
        '
        Me.l13.AutoSize = True
        Me.l13.Location = New System.Drawing.Point(104, 56)
        Me.l13.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l13.Name = "l13"
        Me.l13.Size = New System.Drawing.Size(36, 13)
        Me.l13.TabIndex = 80
        Me.l13.Text = "13 y ="
        '
        'l14
        '
        Me.l14.AutoSize = True
        Me.l14.Location = New System.Drawing.Point(104, 78)
        Me.l14.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l14.Name = "l14"
        Me.l14.Size = New System.Drawing.Size(36, 13)
        Me.l14.TabIndex = 81
        Me.l14.Text = "14 y ="
        '
        'l15
        '
        Me.l15.AutoSize = True
        Me.l15.Location = New System.Drawing.Point(104, 100)
        Me.l15.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l15.Name = "l15"
        Me.l15.Size = New System.Drawing.Size(36, 13)
        Me.l15.TabIndex = 82
        Me.l15.Text = "15 y ="
        '
        'l16
        '
        Me.l16.AutoSize = True
        Me.l16.Location = New System.Drawing.Point(104, 122)
        Me.l16.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l16.Name = "l16"
        Me.l16.Size = New System.Drawing.Size(36, 13)
        Me.l16.TabIndex = 83
        Me.l16.Text = "16 y ="
        '
        'l17
        '
        Me.l17.AutoSize = True
        Me.l17.Location = New System.Drawing.Point(104, 144)
        Me.l17.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l17.Name = "l17"
        Me.l17.Size = New System.Drawing.Size(36, 13)
        Me.l17.TabIndex = 84
        Me.l17.Text = "17 y ="
        '
        'l18
        '
        Me.l18.AutoSize = True
        Me.l18.Location = New System.Drawing.Point(104, 166)
        Me.l18.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l18.Name = "l18"
        Me.l18.Size = New System.Drawing.Size(36, 13)
        Me.l18.TabIndex = 85
        Me.l18.Text = "18 y ="
        '
        'l19
        '
        Me.l19.AutoSize = True
        Me.l19.Location = New System.Drawing.Point(104, 188)
        Me.l19.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l19.Name = "l19"
        Me.l19.Size = New System.Drawing.Size(36, 13)
        Me.l19.TabIndex = 86
        Me.l19.Text = "19 y ="
        '
        'l20
        '
        Me.l20.AutoSize = True
        Me.l20.Location = New System.Drawing.Point(104, 210)
        Me.l20.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l20.Name = "l20"
        Me.l20.Size = New System.Drawing.Size(36, 13)
        Me.l20.TabIndex = 87
        Me.l20.Text = "20 y ="
        '
        'l30
        '
        Me.l30.AutoSize = True
        Me.l30.Location = New System.Drawing.Point(194, 210)
        Me.l30.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l30.Name = "l30"
        Me.l30.Size = New System.Drawing.Size(36, 13)
        Me.l30.TabIndex = 97
        Me.l30.Text = "30 y ="
        '
        'l29
        '
        Me.l29.AutoSize = True
        Me.l29.Location = New System.Drawing.Point(194, 188)
        Me.l29.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l29.Name = "l29"
        Me.l29.Size = New System.Drawing.Size(36, 13)
        Me.l29.TabIndex = 96
        Me.l29.Text = "29 y ="
        '
        'l28
        '
        Me.l28.AutoSize = True
        Me.l28.Location = New System.Drawing.Point(194, 166)
        Me.l28.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l28.Name = "l28"
        Me.l28.Size = New System.Drawing.Size(36, 13)
        Me.l28.TabIndex = 95
        Me.l28.Text = "28 y ="
        '
        'l27
        '
        Me.l27.AutoSize = True
        Me.l27.Location = New System.Drawing.Point(194, 144)
        Me.l27.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l27.Name = "l27"
        Me.l27.Size = New System.Drawing.Size(36, 13)
        Me.l27.TabIndex = 94
        Me.l27.Text = "27 y ="
        '
        'l26
        '
        Me.l26.AutoSize = True
        Me.l26.Location = New System.Drawing.Point(194, 122)
        Me.l26.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l26.Name = "l26"
        Me.l26.Size = New System.Drawing.Size(36, 13)
        Me.l26.TabIndex = 93
        Me.l26.Text = "26 y ="
        '
        'l25
        '
        Me.l25.AutoSize = True
        Me.l25.Location = New System.Drawing.Point(194, 100)
        Me.l25.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l25.Name = "l25"
        Me.l25.Size = New System.Drawing.Size(36, 13)
        Me.l25.TabIndex = 92
        Me.l25.Text = "25 y ="
        '
        'l24
        '
        Me.l24.AutoSize = True
        Me.l24.Location = New System.Drawing.Point(194, 78)
        Me.l24.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l24.Name = "l24"
        Me.l24.Size = New System.Drawing.Size(36, 13)
        Me.l24.TabIndex = 91
        Me.l24.Text = "24 y ="
        '
        'l23
        '
        Me.l23.AutoSize = True
        Me.l23.Location = New System.Drawing.Point(194, 56)
        Me.l23.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l23.Name = "l23"
        Me.l23.Size = New System.Drawing.Size(36, 13)
        Me.l23.TabIndex = 90
        Me.l23.Text = "23 y ="
        '
        'l22
        '
        Me.l22.AutoSize = True
        Me.l22.Location = New System.Drawing.Point(194, 34)
        Me.l22.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l22.Name = "l22"
        Me.l22.Size = New System.Drawing.Size(36, 13)
        Me.l22.TabIndex = 89
        Me.l22.Text = "22 y ="
        '
        'l21
        '
        Me.l21.AutoSize = True
        Me.l21.Location = New System.Drawing.Point(194, 12)
        Me.l21.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l21.Name = "l21"
        Me.l21.Size = New System.Drawing.Size(36, 13)
        Me.l21.TabIndex = 88
        Me.l21.Text = "21 y ="
        '
        'l40
        '
        Me.l40.AutoSize = True
        Me.l40.Location = New System.Drawing.Point(284, 210)
        Me.l40.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l40.Name = "l40"
        Me.l40.Size = New System.Drawing.Size(36, 13)
        Me.l40.TabIndex = 107
        Me.l40.Text = "40 y ="
        '
        'l39
        '
        Me.l39.AutoSize = True
        Me.l39.Location = New System.Drawing.Point(284, 188)
        Me.l39.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l39.Name = "l39"
        Me.l39.Size = New System.Drawing.Size(36, 13)
        Me.l39.TabIndex = 106
        Me.l39.Text = "39 y ="
        '
        'l38
        '
        Me.l38.AutoSize = True
        Me.l38.Location = New System.Drawing.Point(284, 166)
        Me.l38.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l38.Name = "l38"
        Me.l38.Size = New System.Drawing.Size(36, 13)
        Me.l38.TabIndex = 105
        Me.l38.Text = "38 y ="
        '
        'l37
        '
        Me.l37.AutoSize = True
        Me.l37.Location = New System.Drawing.Point(284, 144)
        Me.l37.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l37.Name = "l37"
        Me.l37.Size = New System.Drawing.Size(36, 13)
        Me.l37.TabIndex = 104
        Me.l37.Text = "37 y ="
        '
        'l36
        '
        Me.l36.AutoSize = True
        Me.l36.Location = New System.Drawing.Point(284, 122)
        Me.l36.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l36.Name = "l36"
        Me.l36.Size = New System.Drawing.Size(36, 13)
        Me.l36.TabIndex = 103
        Me.l36.Text = "36 y ="
        '
        'l35
        '
        Me.l35.AutoSize = True
        Me.l35.Location = New System.Drawing.Point(284, 100)
        Me.l35.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l35.Name = "l35"
        Me.l35.Size = New System.Drawing.Size(36, 13)
        Me.l35.TabIndex = 102
        Me.l35.Text = "35 y ="
        '
        'l34
        '
        Me.l34.AutoSize = True
        Me.l34.Location = New System.Drawing.Point(284, 78)
        Me.l34.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l34.Name = "l34"
        Me.l34.Size = New System.Drawing.Size(36, 13)
        Me.l34.TabIndex = 101
        Me.l34.Text = "34 y ="
        '
        'l33
        '
        Me.l33.AutoSize = True
        Me.l33.Location = New System.Drawing.Point(284, 56)
        Me.l33.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l33.Name = "l33"
        Me.l33.Size = New System.Drawing.Size(36, 13)
        Me.l33.TabIndex = 100
        Me.l33.Text = "33 y ="
        '
        'l32
        '
        Me.l32.AutoSize = True
        Me.l32.Location = New System.Drawing.Point(284, 34)
        Me.l32.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l32.Name = "l32"
        Me.l32.Size = New System.Drawing.Size(36, 13)
        Me.l32.TabIndex = 99
        Me.l32.Text = "32 y ="
        '
        'l31
        '
        Me.l31.AutoSize = True
        Me.l31.Location = New System.Drawing.Point(284, 12)
        Me.l31.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.l31.Name = "l31"
        Me.l31.Size = New System.Drawing.Size(36, 13)
        Me.l31.TabIndex = 98
        Me.l31.Text = "31 y ="
        '
        'l10
        '
        Me.l10.AutoSize = True
        Me.l10.Location = New System.Drawing.Point(12, 210)
        Me.l10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l10.Name = "l10"
        Me.l10.Size = New System.Drawing.Size(36, 13)
        Me.l10.TabIndex = 117
        Me.l10.Text = "10 y ="
        '
        'l9
        '
        Me.l9.AutoSize = True
        Me.l9.Location = New System.Drawing.Point(12, 188)
        Me.l9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(30, 13)
        Me.l9.TabIndex = 116
        Me.l9.Text = "9 y ="
        '
        'l8
        '
        Me.l8.AutoSize = True
        Me.l8.Location = New System.Drawing.Point(12, 166)
        Me.l8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(30, 13)
        Me.l8.TabIndex = 115
        Me.l8.Text = "8 y ="
        '
        'l7
        '
        Me.l7.AutoSize = True
        Me.l7.Location = New System.Drawing.Point(12, 144)
        Me.l7.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(30, 13)
        Me.l7.TabIndex = 114
        Me.l7.Text = "7 y ="
        '
        'l6
        '
        Me.l6.AutoSize = True
        Me.l6.Location = New System.Drawing.Point(12, 122)
        Me.l6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(30, 13)
        Me.l6.TabIndex = 113
        Me.l6.Text = "6 y ="
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.Location = New System.Drawing.Point(12, 100)
        Me.l5.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(30, 13)
        Me.l5.TabIndex = 112
        Me.l5.Text = "5 y ="
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.Location = New System.Drawing.Point(12, 78)
        Me.l4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(30, 13)
        Me.l4.TabIndex = 111
        Me.l4.Text = "4 y ="
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.Location = New System.Drawing.Point(12, 56)
        Me.l3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(30, 13)
        Me.l3.TabIndex = 110
        Me.l3.Text = "3 y ="
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Location = New System.Drawing.Point(12, 34)
        Me.l2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(30, 13)
        Me.l2.TabIndex = 109
        Me.l2.Text = "2 y ="
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(12, 12)
        Me.l1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(30, 13)
        Me.l1.TabIndex = 108
        Me.l1.Text = "1 y ="
        '
        'peditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 268)
        Me.Controls.Add(Me.l10)
        Me.Controls.Add(Me.l9)
        Me.Controls.Add(Me.l8)
        Me.Controls.Add(Me.l7)
        Me.Controls.Add(Me.l6)
        Me.Controls.Add(Me.l5)
        Me.Controls.Add(Me.l4)
        Me.Controls.Add(Me.l3)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.l40)
        Me.Controls.Add(Me.l39)
        Me.Controls.Add(Me.l38)
        Me.Controls.Add(Me.l37)
        Me.Controls.Add(Me.l36)
        Me.Controls.Add(Me.l35)
        Me.Controls.Add(Me.l34)
        Me.Controls.Add(Me.l33)
        Me.Controls.Add(Me.l32)
        Me.Controls.Add(Me.l31)
        Me.Controls.Add(Me.l30)
        Me.Controls.Add(Me.l29)
        Me.Controls.Add(Me.l28)
        Me.Controls.Add(Me.l27)
        Me.Controls.Add(Me.l26)
        Me.Controls.Add(Me.l25)
        Me.Controls.Add(Me.l24)
        Me.Controls.Add(Me.l23)
        Me.Controls.Add(Me.l22)
        Me.Controls.Add(Me.l21)
        Me.Controls.Add(Me.l20)
        Me.Controls.Add(Me.l19)
        Me.Controls.Add(Me.l18)
        Me.Controls.Add(Me.l17)
        Me.Controls.Add(Me.l16)
        Me.Controls.Add(Me.l15)
        Me.Controls.Add(Me.l14)
        Me.Controls.Add(Me.l13)
        Me.Controls.Add(Me.l12)
        Me.Controls.Add(Me.l11)
        Me.Controls.Add(Me.butclose)
        Me.Controls.Add(Me.t40)
        Me.Controls.Add(Me.t39)
        Me.Controls.Add(Me.t38)
        Me.Controls.Add(Me.t37)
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
        Me.Controls.Add(Me.computter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "peditor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "putteredit"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents l11 As System.Windows.Forms.Label
    Friend WithEvents l12 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l14 As System.Windows.Forms.Label
    Friend WithEvents l15 As System.Windows.Forms.Label
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents l19 As System.Windows.Forms.Label
    Friend WithEvents l20 As System.Windows.Forms.Label
    Friend WithEvents l30 As System.Windows.Forms.Label
    Friend WithEvents l29 As System.Windows.Forms.Label
    Friend WithEvents l28 As System.Windows.Forms.Label
    Friend WithEvents l27 As System.Windows.Forms.Label
    Friend WithEvents l26 As System.Windows.Forms.Label
    Friend WithEvents l25 As System.Windows.Forms.Label
    Friend WithEvents l24 As System.Windows.Forms.Label
    Friend WithEvents l23 As System.Windows.Forms.Label
    Friend WithEvents l22 As System.Windows.Forms.Label
    Friend WithEvents l21 As System.Windows.Forms.Label
    Friend WithEvents l40 As System.Windows.Forms.Label
    Friend WithEvents l39 As System.Windows.Forms.Label
    Friend WithEvents l38 As System.Windows.Forms.Label
    Friend WithEvents l37 As System.Windows.Forms.Label
    Friend WithEvents l36 As System.Windows.Forms.Label
    Friend WithEvents l35 As System.Windows.Forms.Label
    Friend WithEvents l34 As System.Windows.Forms.Label
    Friend WithEvents l33 As System.Windows.Forms.Label
    Friend WithEvents l32 As System.Windows.Forms.Label
    Friend WithEvents l31 As System.Windows.Forms.Label
    Friend WithEvents l10 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents computter As System.Windows.Forms.ComboBox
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
    Friend WithEvents t37 As System.Windows.Forms.TextBox
    Friend WithEvents t38 As System.Windows.Forms.TextBox
    Friend WithEvents t39 As System.Windows.Forms.TextBox
    Friend WithEvents t40 As System.Windows.Forms.TextBox
    Friend WithEvents butclose As System.Windows.Forms.Button
End Class
