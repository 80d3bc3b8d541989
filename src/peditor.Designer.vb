<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class peditor
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(peditor))
        Me.groupedit = New System.Windows.Forms.GroupBox()
        Me.t40 = New System.Windows.Forms.TextBox()
        Me.t38 = New System.Windows.Forms.TextBox()
        Me.t36 = New System.Windows.Forms.TextBox()
        Me.t34 = New System.Windows.Forms.TextBox()
        Me.t32 = New System.Windows.Forms.TextBox()
        Me.t30 = New System.Windows.Forms.TextBox()
        Me.t28 = New System.Windows.Forms.TextBox()
        Me.t26 = New System.Windows.Forms.TextBox()
        Me.t24 = New System.Windows.Forms.TextBox()
        Me.t22 = New System.Windows.Forms.TextBox()
        Me.t20 = New System.Windows.Forms.TextBox()
        Me.t18 = New System.Windows.Forms.TextBox()
        Me.t16 = New System.Windows.Forms.TextBox()
        Me.t14 = New System.Windows.Forms.TextBox()
        Me.t12 = New System.Windows.Forms.TextBox()
        Me.t10 = New System.Windows.Forms.TextBox()
        Me.t8 = New System.Windows.Forms.TextBox()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.computter = New System.Windows.Forms.ComboBox()
        Me.t39 = New System.Windows.Forms.TextBox()
        Me.t37 = New System.Windows.Forms.TextBox()
        Me.t35 = New System.Windows.Forms.TextBox()
        Me.t33 = New System.Windows.Forms.TextBox()
        Me.t31 = New System.Windows.Forms.TextBox()
        Me.t29 = New System.Windows.Forms.TextBox()
        Me.t27 = New System.Windows.Forms.TextBox()
        Me.t25 = New System.Windows.Forms.TextBox()
        Me.t23 = New System.Windows.Forms.TextBox()
        Me.t21 = New System.Windows.Forms.TextBox()
        Me.t19 = New System.Windows.Forms.TextBox()
        Me.t17 = New System.Windows.Forms.TextBox()
        Me.t15 = New System.Windows.Forms.TextBox()
        Me.t13 = New System.Windows.Forms.TextBox()
        Me.t11 = New System.Windows.Forms.TextBox()
        Me.t9 = New System.Windows.Forms.TextBox()
        Me.t7 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.butclose = New System.Windows.Forms.Button()
        Me.tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.groupedit.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupedit
        '
        Me.groupedit.Controls.Add(Me.t40)
        Me.groupedit.Controls.Add(Me.t38)
        Me.groupedit.Controls.Add(Me.t36)
        Me.groupedit.Controls.Add(Me.t34)
        Me.groupedit.Controls.Add(Me.t32)
        Me.groupedit.Controls.Add(Me.t30)
        Me.groupedit.Controls.Add(Me.t28)
        Me.groupedit.Controls.Add(Me.t26)
        Me.groupedit.Controls.Add(Me.t24)
        Me.groupedit.Controls.Add(Me.t22)
        Me.groupedit.Controls.Add(Me.t20)
        Me.groupedit.Controls.Add(Me.t18)
        Me.groupedit.Controls.Add(Me.t16)
        Me.groupedit.Controls.Add(Me.t14)
        Me.groupedit.Controls.Add(Me.t12)
        Me.groupedit.Controls.Add(Me.t10)
        Me.groupedit.Controls.Add(Me.t8)
        Me.groupedit.Controls.Add(Me.t6)
        Me.groupedit.Controls.Add(Me.t4)
        Me.groupedit.Controls.Add(Me.t2)
        Me.groupedit.Controls.Add(Me.computter)
        Me.groupedit.Controls.Add(Me.t39)
        Me.groupedit.Controls.Add(Me.t37)
        Me.groupedit.Controls.Add(Me.t35)
        Me.groupedit.Controls.Add(Me.t33)
        Me.groupedit.Controls.Add(Me.t31)
        Me.groupedit.Controls.Add(Me.t29)
        Me.groupedit.Controls.Add(Me.t27)
        Me.groupedit.Controls.Add(Me.t25)
        Me.groupedit.Controls.Add(Me.t23)
        Me.groupedit.Controls.Add(Me.t21)
        Me.groupedit.Controls.Add(Me.t19)
        Me.groupedit.Controls.Add(Me.t17)
        Me.groupedit.Controls.Add(Me.t15)
        Me.groupedit.Controls.Add(Me.t13)
        Me.groupedit.Controls.Add(Me.t11)
        Me.groupedit.Controls.Add(Me.t9)
        Me.groupedit.Controls.Add(Me.t7)
        Me.groupedit.Controls.Add(Me.t5)
        Me.groupedit.Controls.Add(Me.t3)
        Me.groupedit.Controls.Add(Me.t1)
        Me.groupedit.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupedit.Location = New System.Drawing.Point(8, 11)
        Me.groupedit.Name = "groupedit"
        Me.groupedit.Size = New System.Drawing.Size(141, 323)
        Me.groupedit.TabIndex = 1
        Me.groupedit.TabStop = False
        Me.groupedit.Text = "Putter"
        '
        't40
        '
        Me.t40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t40.Location = New System.Drawing.Point(77, 298)
        Me.t40.Name = "t40"
        Me.t40.Size = New System.Drawing.Size(56, 20)
        Me.t40.TabIndex = 40
        Me.t40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't38
        '
        Me.t38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t38.Location = New System.Drawing.Point(77, 258)
        Me.t38.Name = "t38"
        Me.t38.Size = New System.Drawing.Size(56, 20)
        Me.t38.TabIndex = 38
        Me.t38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't36
        '
        Me.t36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t36.Location = New System.Drawing.Point(77, 219)
        Me.t36.Name = "t36"
        Me.t36.Size = New System.Drawing.Size(56, 20)
        Me.t36.TabIndex = 36
        Me.t36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't34
        '
        Me.t34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t34.Location = New System.Drawing.Point(77, 180)
        Me.t34.Name = "t34"
        Me.t34.Size = New System.Drawing.Size(56, 20)
        Me.t34.TabIndex = 34
        Me.t34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't32
        '
        Me.t32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t32.Location = New System.Drawing.Point(77, 141)
        Me.t32.Name = "t32"
        Me.t32.Size = New System.Drawing.Size(56, 20)
        Me.t32.TabIndex = 32
        Me.t32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't30
        '
        Me.t30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t30.Location = New System.Drawing.Point(77, 102)
        Me.t30.Name = "t30"
        Me.t30.Size = New System.Drawing.Size(56, 20)
        Me.t30.TabIndex = 30
        Me.t30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't28
        '
        Me.t28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t28.Location = New System.Drawing.Point(77, 63)
        Me.t28.Name = "t28"
        Me.t28.Size = New System.Drawing.Size(56, 20)
        Me.t28.TabIndex = 28
        Me.t28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't26
        '
        Me.t26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t26.Location = New System.Drawing.Point(16, 298)
        Me.t26.Name = "t26"
        Me.t26.Size = New System.Drawing.Size(56, 20)
        Me.t26.TabIndex = 26
        Me.t26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't24
        '
        Me.t24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t24.Location = New System.Drawing.Point(16, 258)
        Me.t24.Name = "t24"
        Me.t24.Size = New System.Drawing.Size(56, 20)
        Me.t24.TabIndex = 24
        Me.t24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't22
        '
        Me.t22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t22.Location = New System.Drawing.Point(16, 219)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(56, 20)
        Me.t22.TabIndex = 22
        Me.t22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't20
        '
        Me.t20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t20.Location = New System.Drawing.Point(16, 180)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(56, 20)
        Me.t20.TabIndex = 20
        Me.t20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't18
        '
        Me.t18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t18.Location = New System.Drawing.Point(16, 141)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(56, 20)
        Me.t18.TabIndex = 18
        Me.t18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't16
        '
        Me.t16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t16.Location = New System.Drawing.Point(16, 102)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(56, 20)
        Me.t16.TabIndex = 16
        Me.t16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't14
        '
        Me.t14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t14.Location = New System.Drawing.Point(16, 63)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(56, 20)
        Me.t14.TabIndex = 14
        Me.t14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't12
        '
        Me.t12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t12.Location = New System.Drawing.Point(77, 241)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(56, 20)
        Me.t12.TabIndex = 12
        Me.t12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't10
        '
        Me.t10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t10.Location = New System.Drawing.Point(77, 202)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(56, 20)
        Me.t10.TabIndex = 10
        Me.t10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't8
        '
        Me.t8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t8.Location = New System.Drawing.Point(77, 162)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(56, 20)
        Me.t8.TabIndex = 8
        Me.t8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't6
        '
        Me.t6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t6.Location = New System.Drawing.Point(77, 123)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(56, 20)
        Me.t6.TabIndex = 6
        Me.t6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't4
        '
        Me.t4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t4.Location = New System.Drawing.Point(77, 84)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(56, 20)
        Me.t4.TabIndex = 4
        Me.t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't2
        '
        Me.t2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t2.Location = New System.Drawing.Point(77, 44)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(56, 20)
        Me.t2.TabIndex = 2
        Me.t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'computter
        '
        Me.computter.Cursor = System.Windows.Forms.Cursors.Default
        Me.computter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.computter.FormattingEnabled = True
        Me.computter.Location = New System.Drawing.Point(7, 16)
        Me.computter.Name = "computter"
        Me.computter.Size = New System.Drawing.Size(126, 21)
        Me.computter.TabIndex = 0
        '
        't39
        '
        Me.t39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t39.Location = New System.Drawing.Point(16, 298)
        Me.t39.Name = "t39"
        Me.t39.ReadOnly = True
        Me.t39.Size = New System.Drawing.Size(56, 20)
        Me.t39.TabIndex = 39
        Me.t39.TabStop = False
        Me.t39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't37
        '
        Me.t37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t37.Location = New System.Drawing.Point(16, 258)
        Me.t37.Name = "t37"
        Me.t37.ReadOnly = True
        Me.t37.Size = New System.Drawing.Size(56, 20)
        Me.t37.TabIndex = 37
        Me.t37.TabStop = False
        Me.t37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't35
        '
        Me.t35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t35.Location = New System.Drawing.Point(16, 219)
        Me.t35.Name = "t35"
        Me.t35.ReadOnly = True
        Me.t35.Size = New System.Drawing.Size(56, 20)
        Me.t35.TabIndex = 35
        Me.t35.TabStop = False
        Me.t35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't33
        '
        Me.t33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t33.Location = New System.Drawing.Point(16, 180)
        Me.t33.Name = "t33"
        Me.t33.ReadOnly = True
        Me.t33.Size = New System.Drawing.Size(56, 20)
        Me.t33.TabIndex = 33
        Me.t33.TabStop = False
        Me.t33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't31
        '
        Me.t31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t31.Location = New System.Drawing.Point(16, 141)
        Me.t31.Name = "t31"
        Me.t31.ReadOnly = True
        Me.t31.Size = New System.Drawing.Size(56, 20)
        Me.t31.TabIndex = 31
        Me.t31.TabStop = False
        Me.t31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't29
        '
        Me.t29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t29.Location = New System.Drawing.Point(16, 102)
        Me.t29.Name = "t29"
        Me.t29.ReadOnly = True
        Me.t29.Size = New System.Drawing.Size(56, 20)
        Me.t29.TabIndex = 29
        Me.t29.TabStop = False
        Me.t29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't27
        '
        Me.t27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t27.Location = New System.Drawing.Point(16, 63)
        Me.t27.Name = "t27"
        Me.t27.ReadOnly = True
        Me.t27.Size = New System.Drawing.Size(56, 20)
        Me.t27.TabIndex = 27
        Me.t27.TabStop = False
        Me.t27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't25
        '
        Me.t25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t25.Location = New System.Drawing.Point(77, 280)
        Me.t25.Name = "t25"
        Me.t25.ReadOnly = True
        Me.t25.Size = New System.Drawing.Size(56, 20)
        Me.t25.TabIndex = 25
        Me.t25.TabStop = False
        Me.t25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't23
        '
        Me.t23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t23.Location = New System.Drawing.Point(77, 241)
        Me.t23.Name = "t23"
        Me.t23.ReadOnly = True
        Me.t23.Size = New System.Drawing.Size(56, 20)
        Me.t23.TabIndex = 23
        Me.t23.TabStop = False
        Me.t23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't21
        '
        Me.t21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t21.Location = New System.Drawing.Point(77, 202)
        Me.t21.Name = "t21"
        Me.t21.ReadOnly = True
        Me.t21.Size = New System.Drawing.Size(56, 20)
        Me.t21.TabIndex = 21
        Me.t21.TabStop = False
        Me.t21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't19
        '
        Me.t19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t19.Location = New System.Drawing.Point(77, 162)
        Me.t19.Name = "t19"
        Me.t19.ReadOnly = True
        Me.t19.Size = New System.Drawing.Size(56, 20)
        Me.t19.TabIndex = 19
        Me.t19.TabStop = False
        Me.t19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't17
        '
        Me.t17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t17.Location = New System.Drawing.Point(77, 123)
        Me.t17.Name = "t17"
        Me.t17.ReadOnly = True
        Me.t17.Size = New System.Drawing.Size(56, 20)
        Me.t17.TabIndex = 17
        Me.t17.TabStop = False
        Me.t17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't15
        '
        Me.t15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t15.Location = New System.Drawing.Point(77, 84)
        Me.t15.Name = "t15"
        Me.t15.ReadOnly = True
        Me.t15.Size = New System.Drawing.Size(56, 20)
        Me.t15.TabIndex = 15
        Me.t15.TabStop = False
        Me.t15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't13
        '
        Me.t13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t13.Location = New System.Drawing.Point(77, 44)
        Me.t13.Name = "t13"
        Me.t13.ReadOnly = True
        Me.t13.Size = New System.Drawing.Size(56, 20)
        Me.t13.TabIndex = 13
        Me.t13.TabStop = False
        Me.t13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't11
        '
        Me.t11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t11.Location = New System.Drawing.Point(16, 280)
        Me.t11.Name = "t11"
        Me.t11.ReadOnly = True
        Me.t11.Size = New System.Drawing.Size(56, 20)
        Me.t11.TabIndex = 11
        Me.t11.TabStop = False
        Me.t11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't9
        '
        Me.t9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t9.Location = New System.Drawing.Point(16, 241)
        Me.t9.Name = "t9"
        Me.t9.ReadOnly = True
        Me.t9.Size = New System.Drawing.Size(56, 20)
        Me.t9.TabIndex = 9
        Me.t9.TabStop = False
        Me.t9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't7
        '
        Me.t7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t7.Location = New System.Drawing.Point(16, 202)
        Me.t7.Name = "t7"
        Me.t7.ReadOnly = True
        Me.t7.Size = New System.Drawing.Size(56, 20)
        Me.t7.TabIndex = 7
        Me.t7.TabStop = False
        Me.t7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't5
        '
        Me.t5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t5.Location = New System.Drawing.Point(16, 162)
        Me.t5.Name = "t5"
        Me.t5.ReadOnly = True
        Me.t5.Size = New System.Drawing.Size(56, 20)
        Me.t5.TabIndex = 5
        Me.t5.TabStop = False
        Me.t5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't3
        '
        Me.t3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t3.Location = New System.Drawing.Point(16, 123)
        Me.t3.Name = "t3"
        Me.t3.ReadOnly = True
        Me.t3.Size = New System.Drawing.Size(56, 20)
        Me.t3.TabIndex = 3
        Me.t3.TabStop = False
        Me.t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't1
        '
        Me.t1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t1.Location = New System.Drawing.Point(16, 84)
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(56, 20)
        Me.t1.TabIndex = 1
        Me.t1.TabStop = False
        Me.t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butclose
        '
        Me.butclose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.butclose.Location = New System.Drawing.Point(8, 340)
        Me.butclose.Name = "butclose"
        Me.butclose.Size = New System.Drawing.Size(141, 25)
        Me.butclose.TabIndex = 41
        Me.butclose.Text = "Schliessen"
        Me.butclose.UseVisualStyleBackColor = True
        '
        'peditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(157, 375)
        Me.Controls.Add(Me.butclose)
        Me.Controls.Add(Me.groupedit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "peditor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Puttereditor"
        Me.groupedit.ResumeLayout(False)
        Me.groupedit.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents groupedit As System.Windows.Forms.GroupBox
    Friend WithEvents t40 As System.Windows.Forms.TextBox
    Friend WithEvents t38 As System.Windows.Forms.TextBox
    Friend WithEvents t36 As System.Windows.Forms.TextBox
    Friend WithEvents t34 As System.Windows.Forms.TextBox
    Friend WithEvents t32 As System.Windows.Forms.TextBox
    Friend WithEvents t30 As System.Windows.Forms.TextBox
    Friend WithEvents t28 As System.Windows.Forms.TextBox
    Friend WithEvents t26 As System.Windows.Forms.TextBox
    Friend WithEvents t24 As System.Windows.Forms.TextBox
    Friend WithEvents t22 As System.Windows.Forms.TextBox
    Friend WithEvents t20 As System.Windows.Forms.TextBox
    Friend WithEvents t18 As System.Windows.Forms.TextBox
    Friend WithEvents t16 As System.Windows.Forms.TextBox
    Friend WithEvents t14 As System.Windows.Forms.TextBox
    Friend WithEvents t12 As System.Windows.Forms.TextBox
    Friend WithEvents t10 As System.Windows.Forms.TextBox
    Friend WithEvents t8 As System.Windows.Forms.TextBox
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents computter As System.Windows.Forms.ComboBox
    Friend WithEvents t39 As System.Windows.Forms.TextBox
    Friend WithEvents t37 As System.Windows.Forms.TextBox
    Friend WithEvents t35 As System.Windows.Forms.TextBox
    Friend WithEvents t33 As System.Windows.Forms.TextBox
    Friend WithEvents t31 As System.Windows.Forms.TextBox
    Friend WithEvents t29 As System.Windows.Forms.TextBox
    Friend WithEvents t27 As System.Windows.Forms.TextBox
    Friend WithEvents t25 As System.Windows.Forms.TextBox
    Friend WithEvents t23 As System.Windows.Forms.TextBox
    Friend WithEvents t21 As System.Windows.Forms.TextBox
    Friend WithEvents t19 As System.Windows.Forms.TextBox
    Friend WithEvents t17 As System.Windows.Forms.TextBox
    Friend WithEvents t15 As System.Windows.Forms.TextBox
    Friend WithEvents t13 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents t9 As System.Windows.Forms.TextBox
    Friend WithEvents t7 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents butclose As System.Windows.Forms.Button
    Friend WithEvents tooltip As System.Windows.Forms.ToolTip
End Class
