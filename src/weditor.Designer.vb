<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class weditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(weditor))
        Me.grouppw = New System.Windows.Forms.GroupBox()
        Me.t36 = New System.Windows.Forms.TextBox()
        Me.butclose = New System.Windows.Forms.Button()
        Me.groupaw = New System.Windows.Forms.GroupBox()
        Me.t34 = New System.Windows.Forms.TextBox()
        Me.lbladddis = New System.Windows.Forms.Label()
        Me.t32 = New System.Windows.Forms.TextBox()
        Me.groupsw = New System.Windows.Forms.GroupBox()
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
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.t7 = New System.Windows.Forms.TextBox()
        Me.t9 = New System.Windows.Forms.TextBox()
        Me.t11 = New System.Windows.Forms.TextBox()
        Me.t13 = New System.Windows.Forms.TextBox()
        Me.t15 = New System.Windows.Forms.TextBox()
        Me.t17 = New System.Windows.Forms.TextBox()
        Me.t19 = New System.Windows.Forms.TextBox()
        Me.t21 = New System.Windows.Forms.TextBox()
        Me.t23 = New System.Windows.Forms.TextBox()
        Me.t25 = New System.Windows.Forms.TextBox()
        Me.t27 = New System.Windows.Forms.TextBox()
        Me.t29 = New System.Windows.Forms.TextBox()
        Me.t31 = New System.Windows.Forms.TextBox()
        Me.t33 = New System.Windows.Forms.TextBox()
        Me.t35 = New System.Windows.Forms.TextBox()
        Me.tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grouppw.SuspendLayout()
        Me.groupaw.SuspendLayout()
        Me.groupsw.SuspendLayout()
        Me.SuspendLayout()
        '
        'grouppw
        '
        Me.grouppw.Controls.Add(Me.t36)
        Me.grouppw.Controls.Add(Me.butclose)
        Me.grouppw.Controls.Add(Me.groupaw)
        Me.grouppw.Controls.Add(Me.groupsw)
        Me.grouppw.ForeColor = System.Drawing.SystemColors.Highlight
        Me.grouppw.Location = New System.Drawing.Point(8, 11)
        Me.grouppw.Name = "grouppw"
        Me.grouppw.Size = New System.Drawing.Size(141, 422)
        Me.grouppw.TabIndex = 1
        Me.grouppw.TabStop = False
        Me.grouppw.Text = "Wedge"
        '
        't36
        '
        Me.t36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t36.Location = New System.Drawing.Point(12, 368)
        Me.t36.Name = "t36"
        Me.t36.Size = New System.Drawing.Size(62, 20)
        Me.t36.TabIndex = 0
        '
        'butclose
        '
        Me.butclose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.butclose.Location = New System.Drawing.Point(8, 404)
        Me.butclose.Name = "butclose"
        Me.butclose.Size = New System.Drawing.Size(126, 18)
        Me.butclose.TabIndex = 0
        Me.butclose.Text = "Schliessen"
        Me.butclose.UseVisualStyleBackColor = True
        '
        'groupaw
        '
        Me.groupaw.Controls.Add(Me.t34)
        Me.groupaw.Controls.Add(Me.lbladddis)
        Me.groupaw.Controls.Add(Me.t32)
        Me.groupaw.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupaw.Location = New System.Drawing.Point(7, 316)
        Me.groupaw.Name = "groupaw"
        Me.groupaw.Size = New System.Drawing.Size(126, 82)
        Me.groupaw.TabIndex = 19
        Me.groupaw.TabStop = False
        Me.groupaw.Text = "Add AW"
        '
        't34
        '
        Me.t34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t34.Location = New System.Drawing.Point(50, 22)
        Me.t34.Name = "t34"
        Me.t34.Size = New System.Drawing.Size(62, 20)
        Me.t34.TabIndex = 0
        '
        'lbladddis
        '
        Me.lbladddis.AutoSize = True
        Me.lbladddis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbladddis.Location = New System.Drawing.Point(6, 25)
        Me.lbladddis.Name = "lbladddis"
        Me.lbladddis.Size = New System.Drawing.Size(38, 13)
        Me.lbladddis.TabIndex = 0
        Me.lbladddis.Text = "Werte:"
        '
        't32
        '
        Me.t32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t32.Location = New System.Drawing.Point(50, 48)
        Me.t32.Name = "t32"
        Me.t32.Size = New System.Drawing.Size(62, 20)
        Me.t32.TabIndex = 0
        '
        'groupsw
        '
        Me.groupsw.Controls.Add(Me.t30)
        Me.groupsw.Controls.Add(Me.t28)
        Me.groupsw.Controls.Add(Me.t26)
        Me.groupsw.Controls.Add(Me.t24)
        Me.groupsw.Controls.Add(Me.t22)
        Me.groupsw.Controls.Add(Me.t20)
        Me.groupsw.Controls.Add(Me.t18)
        Me.groupsw.Controls.Add(Me.t16)
        Me.groupsw.Controls.Add(Me.t14)
        Me.groupsw.Controls.Add(Me.t12)
        Me.groupsw.Controls.Add(Me.t10)
        Me.groupsw.Controls.Add(Me.t8)
        Me.groupsw.Controls.Add(Me.t6)
        Me.groupsw.Controls.Add(Me.t4)
        Me.groupsw.Controls.Add(Me.t2)
        Me.groupsw.Controls.Add(Me.t1)
        Me.groupsw.Controls.Add(Me.t3)
        Me.groupsw.Controls.Add(Me.t5)
        Me.groupsw.Controls.Add(Me.t7)
        Me.groupsw.Controls.Add(Me.t9)
        Me.groupsw.Controls.Add(Me.t11)
        Me.groupsw.Controls.Add(Me.t13)
        Me.groupsw.Controls.Add(Me.t15)
        Me.groupsw.Controls.Add(Me.t17)
        Me.groupsw.Controls.Add(Me.t19)
        Me.groupsw.Controls.Add(Me.t21)
        Me.groupsw.Controls.Add(Me.t23)
        Me.groupsw.Controls.Add(Me.t25)
        Me.groupsw.Controls.Add(Me.t27)
        Me.groupsw.Controls.Add(Me.t29)
        Me.groupsw.Controls.Add(Me.t31)
        Me.groupsw.Controls.Add(Me.t33)
        Me.groupsw.Controls.Add(Me.t35)
        Me.groupsw.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupsw.Location = New System.Drawing.Point(7, 16)
        Me.groupsw.Name = "groupsw"
        Me.groupsw.Size = New System.Drawing.Size(126, 294)
        Me.groupsw.TabIndex = 18
        Me.groupsw.TabStop = False
        Me.groupsw.Text = "Wedge SW"
        '
        't30
        '
        Me.t30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t30.Location = New System.Drawing.Point(83, 268)
        Me.t30.Name = "t30"
        Me.t30.Size = New System.Drawing.Size(38, 20)
        Me.t30.TabIndex = 8
        '
        't28
        '
        Me.t28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t28.Location = New System.Drawing.Point(83, 241)
        Me.t28.Name = "t28"
        Me.t28.Size = New System.Drawing.Size(38, 20)
        Me.t28.TabIndex = 7
        '
        't26
        '
        Me.t26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t26.Location = New System.Drawing.Point(83, 214)
        Me.t26.Name = "t26"
        Me.t26.Size = New System.Drawing.Size(38, 20)
        Me.t26.TabIndex = 6
        '
        't24
        '
        Me.t24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t24.Location = New System.Drawing.Point(83, 188)
        Me.t24.Name = "t24"
        Me.t24.Size = New System.Drawing.Size(38, 20)
        Me.t24.TabIndex = 5
        '
        't22
        '
        Me.t22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t22.Location = New System.Drawing.Point(83, 161)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(38, 20)
        Me.t22.TabIndex = 4
        '
        't20
        '
        Me.t20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t20.Location = New System.Drawing.Point(83, 135)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(38, 20)
        Me.t20.TabIndex = 3
        '
        't18
        '
        Me.t18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t18.Location = New System.Drawing.Point(83, 108)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(38, 20)
        Me.t18.TabIndex = 2
        '
        't16
        '
        Me.t16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t16.Location = New System.Drawing.Point(83, 81)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(38, 20)
        Me.t16.TabIndex = 1
        '
        't14
        '
        Me.t14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t14.Location = New System.Drawing.Point(83, 54)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(38, 20)
        Me.t14.TabIndex = 38
        '
        't12
        '
        Me.t12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t12.Location = New System.Drawing.Point(83, 28)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(38, 20)
        Me.t12.TabIndex = 36
        '
        't10
        '
        Me.t10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t10.Location = New System.Drawing.Point(42, 268)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(38, 20)
        Me.t10.TabIndex = 22
        '
        't8
        '
        Me.t8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t8.Location = New System.Drawing.Point(42, 241)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(38, 20)
        Me.t8.TabIndex = 21
        '
        't6
        '
        Me.t6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t6.Location = New System.Drawing.Point(42, 214)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(38, 20)
        Me.t6.TabIndex = 20
        '
        't4
        '
        Me.t4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t4.Location = New System.Drawing.Point(42, 188)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(38, 20)
        Me.t4.TabIndex = 19
        '
        't2
        '
        Me.t2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t2.Location = New System.Drawing.Point(42, 161)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(38, 20)
        Me.t2.TabIndex = 18
        '
        't1
        '
        Me.t1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t1.Location = New System.Drawing.Point(42, 135)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(38, 20)
        Me.t1.TabIndex = 17
        '
        't3
        '
        Me.t3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t3.Location = New System.Drawing.Point(42, 108)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(38, 20)
        Me.t3.TabIndex = 16
        '
        't5
        '
        Me.t5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t5.Location = New System.Drawing.Point(42, 81)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(38, 20)
        Me.t5.TabIndex = 15
        '
        't7
        '
        Me.t7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t7.Location = New System.Drawing.Point(42, 54)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(38, 20)
        Me.t7.TabIndex = 14
        '
        't9
        '
        Me.t9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t9.Location = New System.Drawing.Point(42, 28)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(38, 20)
        Me.t9.TabIndex = 13
        '
        't11
        '
        Me.t11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t11.Location = New System.Drawing.Point(1, 268)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(38, 20)
        Me.t11.TabIndex = 12
        '
        't13
        '
        Me.t13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t13.Location = New System.Drawing.Point(1, 241)
        Me.t13.Name = "t13"
        Me.t13.Size = New System.Drawing.Size(38, 20)
        Me.t13.TabIndex = 11
        '
        't15
        '
        Me.t15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t15.Location = New System.Drawing.Point(1, 214)
        Me.t15.Name = "t15"
        Me.t15.Size = New System.Drawing.Size(38, 20)
        Me.t15.TabIndex = 9
        '
        't17
        '
        Me.t17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t17.Location = New System.Drawing.Point(1, 188)
        Me.t17.Name = "t17"
        Me.t17.Size = New System.Drawing.Size(38, 20)
        Me.t17.TabIndex = 10
        '
        't19
        '
        Me.t19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t19.Location = New System.Drawing.Point(1, 161)
        Me.t19.Name = "t19"
        Me.t19.Size = New System.Drawing.Size(38, 20)
        Me.t19.TabIndex = 2
        '
        't21
        '
        Me.t21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t21.Location = New System.Drawing.Point(1, 135)
        Me.t21.Name = "t21"
        Me.t21.Size = New System.Drawing.Size(38, 20)
        Me.t21.TabIndex = 3
        '
        't23
        '
        Me.t23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t23.Location = New System.Drawing.Point(1, 108)
        Me.t23.Name = "t23"
        Me.t23.Size = New System.Drawing.Size(38, 20)
        Me.t23.TabIndex = 4
        '
        't25
        '
        Me.t25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t25.Location = New System.Drawing.Point(1, 81)
        Me.t25.Name = "t25"
        Me.t25.Size = New System.Drawing.Size(38, 20)
        Me.t25.TabIndex = 5
        '
        't27
        '
        Me.t27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t27.Location = New System.Drawing.Point(1, 54)
        Me.t27.Name = "t27"
        Me.t27.Size = New System.Drawing.Size(38, 20)
        Me.t27.TabIndex = 6
        '
        't29
        '
        Me.t29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t29.Location = New System.Drawing.Point(1, 28)
        Me.t29.Name = "t29"
        Me.t29.Size = New System.Drawing.Size(38, 20)
        Me.t29.TabIndex = 7
        '
        't31
        '
        Me.t31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t31.Location = New System.Drawing.Point(83, 295)
        Me.t31.Name = "t31"
        Me.t31.Size = New System.Drawing.Size(38, 20)
        Me.t31.TabIndex = 23
        '
        't33
        '
        Me.t33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t33.Location = New System.Drawing.Point(42, 295)
        Me.t33.Name = "t33"
        Me.t33.Size = New System.Drawing.Size(38, 20)
        Me.t33.TabIndex = 0
        '
        't35
        '
        Me.t35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t35.Location = New System.Drawing.Point(1, 295)
        Me.t35.Name = "t35"
        Me.t35.Size = New System.Drawing.Size(38, 20)
        Me.t35.TabIndex = 1
        '
        'weditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(157, 446)
        Me.Controls.Add(Me.grouppw)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "weditor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wedgeeditor"
        Me.grouppw.ResumeLayout(False)
        Me.grouppw.PerformLayout()
        Me.groupaw.ResumeLayout(False)
        Me.groupaw.PerformLayout()
        Me.groupsw.ResumeLayout(False)
        Me.groupsw.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grouppw As System.Windows.Forms.GroupBox
    Friend WithEvents t36 As System.Windows.Forms.TextBox
    Friend WithEvents butclose As System.Windows.Forms.Button
    Friend WithEvents groupaw As System.Windows.Forms.GroupBox
    Friend WithEvents t34 As System.Windows.Forms.TextBox
    Friend WithEvents lbladddis As System.Windows.Forms.Label
    Friend WithEvents t32 As System.Windows.Forms.TextBox
    Friend WithEvents groupsw As System.Windows.Forms.GroupBox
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
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents t7 As System.Windows.Forms.TextBox
    Friend WithEvents t9 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents t13 As System.Windows.Forms.TextBox
    Friend WithEvents t15 As System.Windows.Forms.TextBox
    Friend WithEvents t17 As System.Windows.Forms.TextBox
    Friend WithEvents t19 As System.Windows.Forms.TextBox
    Friend WithEvents t21 As System.Windows.Forms.TextBox
    Friend WithEvents t23 As System.Windows.Forms.TextBox
    Friend WithEvents t25 As System.Windows.Forms.TextBox
    Friend WithEvents t27 As System.Windows.Forms.TextBox
    Friend WithEvents t29 As System.Windows.Forms.TextBox
    Friend WithEvents t31 As System.Windows.Forms.TextBox
    Friend WithEvents t33 As System.Windows.Forms.TextBox
    Friend WithEvents t35 As System.Windows.Forms.TextBox
    Friend WithEvents tooltip As System.Windows.Forms.ToolTip
End Class
