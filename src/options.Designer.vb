<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(options))
        Me.sstrip = New System.Windows.Forms.StatusStrip()
        Me.tabshook = New System.Windows.Forms.TabControl()
        Me.tabdefault = New System.Windows.Forms.TabPage()
        Me.tabwedge = New System.Windows.Forms.TabPage()
        Me.groupeditsw = New System.Windows.Forms.GroupBox()
        Me.txtadd = New System.Windows.Forms.TextBox()
        Me.txtsubt = New System.Windows.Forms.TextBox()
        Me.lbladd = New System.Windows.Forms.Label()
        Me.lblsubt = New System.Windows.Forms.Label()
        Me.groupgeneral = New System.Windows.Forms.GroupBox()
        Me.lbllang = New System.Windows.Forms.Label()
        Me.comlang = New System.Windows.Forms.ComboBox()
        Me.boxtop = New System.Windows.Forms.CheckBox()
        Me.boxtask = New System.Windows.Forms.CheckBox()
        Me.boxupdate = New System.Windows.Forms.CheckBox()
        Me.boxwed = New System.Windows.Forms.CheckBox()
        Me.butclose = New System.Windows.Forms.Button()
        Me.groupputter = New System.Windows.Forms.GroupBox()
        Me.computter = New System.Windows.Forms.ComboBox()
        Me.grouphost = New System.Windows.Forms.GroupBox()
        Me.boxhost = New System.Windows.Forms.PictureBox()
        Me.groupedit = New System.Windows.Forms.GroupBox()
        Me.butputter = New System.Windows.Forms.Button()
        Me.butwedge = New System.Windows.Forms.Button()
        Me.tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabshook.SuspendLayout()
        Me.tabdefault.SuspendLayout()
        Me.groupeditsw.SuspendLayout()
        Me.groupgeneral.SuspendLayout()
        Me.groupputter.SuspendLayout()
        Me.grouphost.SuspendLayout()
        CType(Me.boxhost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupedit.SuspendLayout()
        Me.SuspendLayout()
        '
        'sstrip
        '
        Me.sstrip.Location = New System.Drawing.Point(0, 201)
        Me.sstrip.Name = "sstrip"
        Me.sstrip.Size = New System.Drawing.Size(304, 21)
        Me.sstrip.TabIndex = 11
        '
        'tabshook
        '
        Me.tabshook.Controls.Add(Me.tabdefault)
        Me.tabshook.Controls.Add(Me.tabwedge)
        Me.tabshook.Location = New System.Drawing.Point(9, 12)
        Me.tabshook.Name = "tabshook"
        Me.tabshook.SelectedIndex = 0
        Me.tabshook.Size = New System.Drawing.Size(288, 177)
        Me.tabshook.TabIndex = 0
        '
        'tabdefault
        '
        Me.tabdefault.Controls.Add(Me.groupgeneral)
        Me.tabdefault.Location = New System.Drawing.Point(4, 22)
        Me.tabdefault.Name = "tabdefault"
        Me.tabdefault.Padding = New System.Windows.Forms.Padding(3)
        Me.tabdefault.Size = New System.Drawing.Size(280, 151)
        Me.tabdefault.TabIndex = 0
        Me.tabdefault.Text = "Electronic-Shot"
        Me.tabdefault.UseVisualStyleBackColor = True
        '
        'tabwedge
        '
        Me.tabwedge.Controls.Add(Me.groupeditsw)
        Me.tabwedge.Location = New System.Drawing.Point(4, 22)
        Me.tabwedge.Name = "tabwedge"
        Me.tabwedge.Padding = New System.Windows.Forms.Padding(3)
        Me.tabwedge.Size = New System.Drawing.Size(280, 151)
        Me.tabwedge.TabIndex = 1
        Me.tabwedge.Text = "Wedge und Putter"
        Me.tabwedge.UseVisualStyleBackColor = True
        '
        'groupeditsw
        '
        Me.groupeditsw.Controls.Add(Me.txtadd)
        Me.groupeditsw.Controls.Add(Me.txtsubt)
        Me.groupeditsw.Controls.Add(Me.lbladd)
        Me.groupeditsw.Controls.Add(Me.lblsubt)
        Me.groupeditsw.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupeditsw.Location = New System.Drawing.Point(6, 6)
        Me.groupeditsw.Name = "groupeditsw"
        Me.groupeditsw.Size = New System.Drawing.Size(261, 61)
        Me.groupeditsw.TabIndex = 18
        Me.groupeditsw.TabStop = False
        Me.groupeditsw.Text = "Editor"
        '
        'txtadd
        '
        Me.txtadd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtadd.Location = New System.Drawing.Point(12, 19)
        Me.txtadd.Name = "txtadd"
        Me.txtadd.Size = New System.Drawing.Size(62, 20)
        Me.txtadd.TabIndex = 6
        '
        'txtsubt
        '
        Me.txtsubt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsubt.Location = New System.Drawing.Point(12, 38)
        Me.txtsubt.Name = "txtsubt"
        Me.txtsubt.Size = New System.Drawing.Size(62, 20)
        Me.txtsubt.TabIndex = 7
        '
        'lbladd
        '
        Me.lbladd.AutoSize = True
        Me.lbladd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbladd.Location = New System.Drawing.Point(80, 22)
        Me.lbladd.Name = "lbladd"
        Me.lbladd.Size = New System.Drawing.Size(130, 13)
        Me.lbladd.TabIndex = 12
        Me.lbladd.Text = "Additionswert bei pos. Steigung"
        '
        'lblsubt
        '
        Me.lblsubt.AutoSize = True
        Me.lblsubt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblsubt.Location = New System.Drawing.Point(80, 41)
        Me.lblsubt.Name = "lblsubt"
        Me.lblsubt.Size = New System.Drawing.Size(135, 13)
        Me.lblsubt.TabIndex = 13
        Me.lblsubt.Text = "Subtraktionswert bei neg. Steigung"
        '
        'groupgeneral
        '
        Me.groupgeneral.Controls.Add(Me.lbllang)
        Me.groupgeneral.Controls.Add(Me.comlang)
        Me.groupgeneral.Controls.Add(Me.boxtop)
        Me.groupgeneral.Controls.Add(Me.boxtask)
        Me.groupgeneral.Controls.Add(Me.boxupdate)
        Me.groupgeneral.Controls.Add(Me.boxwed)
        Me.groupgeneral.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupgeneral.Location = New System.Drawing.Point(6, 6)
        Me.groupgeneral.Name = "groupgeneral"
        Me.groupgeneral.Size = New System.Drawing.Size(261, 136)
        Me.groupgeneral.TabIndex = 0
        Me.groupgeneral.TabStop = False
        Me.groupgeneral.Text = "Allgemein"
        '
        'lbllang
        '
        Me.lbllang.AutoSize = True
        Me.lbllang.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbllang.Location = New System.Drawing.Point(89, 18)
        Me.lbllang.Name = "lbllang"
        Me.lbllang.Size = New System.Drawing.Size(52, 13)
        Me.lbllang.TabIndex = 20
        Me.lbllang.Text = "Sprache"
        '
        'comlang
        '
        Me.comlang.Cursor = System.Windows.Forms.Cursors.Default
        Me.comlang.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comlang.FormattingEnabled = True
        Me.comlang.Location = New System.Drawing.Point(9, 15)
        Me.comlang.Name = "comlang"
        Me.comlang.Size = New System.Drawing.Size(74, 21)
        Me.comlang.TabIndex = 1
        '
        'boxtop
        '
        Me.boxtop.AutoSize = True
        Me.boxtop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boxtop.Location = New System.Drawing.Point(9, 43)
        Me.boxtop.Name = "boxtop"
        Me.boxtop.Size = New System.Drawing.Size(206, 17)
        Me.boxtop.TabIndex = 2
        Me.boxtop.Text = "Immer im Vordergrund anzeigen"
        Me.boxtop.UseVisualStyleBackColor = True
        '
        'boxtask
        '
        Me.boxtask.AutoSize = True
        Me.boxtask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boxtask.Location = New System.Drawing.Point(9, 66)
        Me.boxtask.Name = "boxtask"
        Me.boxtask.Size = New System.Drawing.Size(140, 17)
        Me.boxtask.TabIndex = 3
        Me.boxtask.Text = "In der Taskbar anzeigen"
        Me.boxtask.UseVisualStyleBackColor = True
        '
        'boxupdate
        '
        Me.boxupdate.AutoSize = True
        Me.boxupdate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boxupdate.Location = New System.Drawing.Point(9, 89)
        Me.boxupdate.Name = "boxupdate"
        Me.boxupdate.Size = New System.Drawing.Size(133, 17)
        Me.boxupdate.TabIndex = 4
        Me.boxupdate.Text = "Nach Updates suchen"
        Me.boxupdate.UseVisualStyleBackColor = True
        '
        'boxwed
        '
        Me.boxwed.AutoSize = True
        Me.boxwed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boxwed.Location = New System.Drawing.Point(9, 112)
        Me.boxwed.Name = "boxwed"
        Me.boxwed.Size = New System.Drawing.Size(110, 17)
        Me.boxwed.TabIndex = 5
        Me.boxwed.Text = "Chipwerte anzeigen"
        Me.boxwed.UseVisualStyleBackColor = True
        '
        'butclose
        '
        Me.butclose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.butclose.Location = New System.Drawing.Point(169, 298)
        Me.butclose.Name = "butclose"
        Me.butclose.Size = New System.Drawing.Size(128, 26)
        Me.butclose.TabIndex = 10
        Me.butclose.Text = "Schliessen"
        Me.butclose.UseVisualStyleBackColor = True
        '
        'groupputter
        '
        Me.groupputter.Controls.Add(Me.computter)
        Me.groupputter.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupputter.Location = New System.Drawing.Point(9, 204)
        Me.groupputter.Name = "groupputter"
        Me.groupputter.Size = New System.Drawing.Size(154, 48)
        Me.groupputter.TabIndex = 16
        Me.groupputter.TabStop = False
        Me.groupputter.Text = "Putter"
        '
        'computter
        '
        Me.computter.Cursor = System.Windows.Forms.Cursors.Default
        Me.computter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.computter.FormattingEnabled = True
        Me.computter.Location = New System.Drawing.Point(9, 18)
        Me.computter.Name = "computter"
        Me.computter.Size = New System.Drawing.Size(143, 21)
        Me.computter.TabIndex = 8
        '
        'grouphost
        '
        Me.grouphost.Controls.Add(Me.boxhost)
        Me.grouphost.ForeColor = System.Drawing.SystemColors.Highlight
        Me.grouphost.Location = New System.Drawing.Point(169, 204)
        Me.grouphost.Name = "grouphost"
        Me.grouphost.Size = New System.Drawing.Size(128, 64)
        Me.grouphost.TabIndex = 17
        Me.grouphost.TabStop = False
        Me.grouphost.Text = "Hosted by"
        '
        'boxhost
        '
        Me.boxhost.Image = Global.eshot.My.Resources.Resources.bytehost
        Me.boxhost.Location = New System.Drawing.Point(12, 25)
        Me.boxhost.Name = "boxhost"
        Me.boxhost.Size = New System.Drawing.Size(110, 29)
        Me.boxhost.TabIndex = 0
        Me.boxhost.TabStop = False
        Me.boxhost.Tag = "ByteHost - The beste Hosting"
        '
        'groupedit
        '
        Me.groupedit.Controls.Add(Me.butputter)
        Me.groupedit.Controls.Add(Me.butwedge)
        Me.groupedit.ForeColor = System.Drawing.SystemColors.Highlight
        Me.groupedit.Location = New System.Drawing.Point(9, 258)
        Me.groupedit.Name = "groupedit"
        Me.groupedit.Size = New System.Drawing.Size(154, 69)
        Me.groupedit.TabIndex = 18
        Me.groupedit.TabStop = False
        Me.groupedit.Text = "Editor"
        '
        'butputter
        '
        Me.butputter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.butputter.Location = New System.Drawing.Point(9, 11)
        Me.butputter.Name = "butputter"
        Me.butputter.Size = New System.Drawing.Size(143, 22)
        Me.butputter.TabIndex = 11
        Me.butputter.Text = "Putter"
        Me.butputter.UseVisualStyleBackColor = True
        '
        'butwedge
        '
        Me.butwedge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.butwedge.Location = New System.Drawing.Point(9, 37)
        Me.butwedge.Name = "butwedge"
        Me.butwedge.Size = New System.Drawing.Size(143, 22)
        Me.butwedge.TabIndex = 12
        Me.butwedge.Text = "Wedge"
        Me.butwedge.UseVisualStyleBackColor = True
        '
        'options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(304, 354)
        Me.Controls.Add(Me.butclose)
        Me.Controls.Add(Me.groupedit)
        Me.Controls.Add(Me.grouphost)
        Me.Controls.Add(Me.groupputter)
        Me.Controls.Add(Me.tabshook)
        Me.Controls.Add(Me.sstrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "options"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.tabshook.ResumeLayout(False)
        Me.tabdefault.ResumeLayout(False)
        Me.groupeditsw.ResumeLayout(False)
        Me.groupeditsw.PerformLayout()
        Me.groupgeneral.ResumeLayout(False)
        Me.groupgeneral.PerformLayout()
        Me.groupputter.ResumeLayout(False)
        Me.grouphost.ResumeLayout(False)
        CType(Me.boxhost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupedit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sstrip As System.Windows.Forms.StatusStrip
    Friend WithEvents tabshook As System.Windows.Forms.TabControl
    Friend WithEvents tabdefault As System.Windows.Forms.TabPage
    Friend WithEvents tabwedge As System.Windows.Forms.TabPage
    Friend WithEvents groupeditsw As System.Windows.Forms.GroupBox
    Friend WithEvents txtadd As System.Windows.Forms.TextBox
    Friend WithEvents txtsubt As System.Windows.Forms.TextBox
    Friend WithEvents lbladd As System.Windows.Forms.Label
    Friend WithEvents lblsubt As System.Windows.Forms.Label
    Friend WithEvents groupgeneral As System.Windows.Forms.GroupBox
    Friend WithEvents lbllang As System.Windows.Forms.Label
    Friend WithEvents comlang As System.Windows.Forms.ComboBox
    Friend WithEvents boxtop As System.Windows.Forms.CheckBox
    Friend WithEvents boxtask As System.Windows.Forms.CheckBox
    Friend WithEvents boxupdate As System.Windows.Forms.CheckBox
    Friend WithEvents boxwed As System.Windows.Forms.CheckBox
    Friend WithEvents butclose As System.Windows.Forms.Button
    Friend WithEvents groupputter As System.Windows.Forms.GroupBox
    Friend WithEvents computter As System.Windows.Forms.ComboBox
    Friend WithEvents grouphost As System.Windows.Forms.GroupBox
    Friend WithEvents boxhost As System.Windows.Forms.PictureBox
    Friend WithEvents tooltip As System.Windows.Forms.ToolTip
    Friend WithEvents groupedit As System.Windows.Forms.GroupBox
    Friend WithEvents butputter As System.Windows.Forms.Button
    Friend WithEvents butwedge As System.Windows.Forms.Button
End Class
