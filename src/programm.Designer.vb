<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class programm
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
        Me.butplus = New System.Windows.Forms.Button()
        Me.butminus = New System.Windows.Forms.Button()
        Me.txtyard = New System.Windows.Forms.TextBox()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lblyard = New System.Windows.Forms.Label()
        Me.lblheight = New System.Windows.Forms.Label()
        Me.butsize = New System.Windows.Forms.Button()
        Me.butoption = New System.Windows.Forms.Button()
        Me.lblyard1 = New System.Windows.Forms.Label()
        Me.lblgreen = New System.Windows.Forms.Label()
        Me.lblyard2 = New System.Windows.Forms.Label()
        Me.lblyard1disc = New System.Windows.Forms.Label()
        Me.lblyard2disc = New System.Windows.Forms.Label()
        Me.tablewed = New System.Windows.Forms.TableLayoutPanel()
        Me.lblwedsw = New System.Windows.Forms.Label()
        Me.lblwedaw = New System.Windows.Forms.Label()
        Me.lblwedpw = New System.Windows.Forms.Label()
        Me.lblfwsw = New System.Windows.Forms.Label()
        Me.lblfwaw = New System.Windows.Forms.Label()
        Me.lblfwpw = New System.Windows.Forms.Label()
        Me.lblrosw = New System.Windows.Forms.Label()
        Me.lblroaw = New System.Windows.Forms.Label()
        Me.lblropw = New System.Windows.Forms.Label()
        Me.lblbusw = New System.Windows.Forms.Label()
        Me.lblbuaw = New System.Windows.Forms.Label()
        Me.lblbupw = New System.Windows.Forms.Label()
        Me.tableput = New System.Windows.Forms.TableLayoutPanel()
        Me.lblwed = New System.Windows.Forms.Label()
        Me.lblfw = New System.Windows.Forms.Label()
        Me.lblro = New System.Windows.Forms.Label()
        Me.lblbu = New System.Windows.Forms.Label()
        Me.tablewed.SuspendLayout()
        Me.tableput.SuspendLayout()
        Me.SuspendLayout()
        '
        'butplus
        '
        Me.butplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butplus.Location = New System.Drawing.Point(94, 32)
        Me.butplus.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.butplus.Name = "butplus"
        Me.butplus.Size = New System.Drawing.Size(24, 24)
        Me.butplus.TabIndex = 1
        Me.butplus.Text = "+"
        Me.butplus.UseVisualStyleBackColor = True
        '
        'butminus
        '
        Me.butminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butminus.Location = New System.Drawing.Point(121, 32)
        Me.butminus.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.butminus.Name = "butminus"
        Me.butminus.Size = New System.Drawing.Size(24, 24)
        Me.butminus.TabIndex = 2
        Me.butminus.Text = "-"
        Me.butminus.UseVisualStyleBackColor = True
        '
        'txtyard
        '
        Me.txtyard.Location = New System.Drawing.Point(61, 9)
        Me.txtyard.Margin = New System.Windows.Forms.Padding(0)
        Me.txtyard.Name = "txtyard"
        Me.txtyard.Size = New System.Drawing.Size(84, 20)
        Me.txtyard.TabIndex = 3
        '
        'txtheight
        '
        Me.txtheight.Enabled = False
        Me.txtheight.Location = New System.Drawing.Point(61, 35)
        Me.txtheight.Margin = New System.Windows.Forms.Padding(0)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(30, 20)
        Me.txtheight.TabIndex = 4
        '
        'lblyard
        '
        Me.lblyard.AutoSize = True
        Me.lblyard.Location = New System.Drawing.Point(6, 12)
        Me.lblyard.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblyard.Name = "lblyard"
        Me.lblyard.Padding = New System.Windows.Forms.Padding(0, 0, 0, 13)
        Me.lblyard.Size = New System.Drawing.Size(32, 26)
        Me.lblyard.TabIndex = 5
        Me.lblyard.Text = "Yard:"
        '
        'lblheight
        '
        Me.lblheight.AutoSize = True
        Me.lblheight.Location = New System.Drawing.Point(6, 38)
        Me.lblheight.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblheight.Name = "lblheight"
        Me.lblheight.Padding = New System.Windows.Forms.Padding(0, 0, 0, 17)
        Me.lblheight.Size = New System.Drawing.Size(41, 30)
        Me.lblheight.TabIndex = 6
        Me.lblheight.Text = "Height:"
        '
        'butsize
        '
        Me.butsize.Location = New System.Drawing.Point(151, 6)
        Me.butsize.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.butsize.Name = "butsize"
        Me.butsize.Size = New System.Drawing.Size(127, 24)
        Me.butsize.TabIndex = 7
        Me.butsize.Text = "Minimize"
        Me.butsize.UseVisualStyleBackColor = True
        '
        'butoption
        '
        Me.butoption.Location = New System.Drawing.Point(151, 32)
        Me.butoption.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.butoption.Name = "butoption"
        Me.butoption.Size = New System.Drawing.Size(127, 24)
        Me.butoption.TabIndex = 8
        Me.butoption.Text = "Options"
        Me.butoption.UseVisualStyleBackColor = True
        '
        'lblyard1
        '
        Me.lblyard1.AutoSize = True
        Me.lblyard1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyard1.Location = New System.Drawing.Point(6, 6)
        Me.lblyard1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblyard1.Name = "lblyard1"
        Me.lblyard1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.lblyard1.Size = New System.Drawing.Size(33, 14)
        Me.lblyard1.TabIndex = 9
        Me.lblyard1.Text = "0,0 %"
        '
        'lblgreen
        '
        Me.lblgreen.AutoSize = True
        Me.lblgreen.Location = New System.Drawing.Point(6, 68)
        Me.lblgreen.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblgreen.Name = "lblgreen"
        Me.lblgreen.Padding = New System.Windows.Forms.Padding(0, 0, 0, 13)
        Me.lblgreen.Size = New System.Drawing.Size(39, 26)
        Me.lblgreen.TabIndex = 10
        Me.lblgreen.Text = "Green:"
        '
        'lblyard2
        '
        Me.lblyard2.AutoSize = True
        Me.lblyard2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyard2.Location = New System.Drawing.Point(113, 6)
        Me.lblyard2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblyard2.Name = "lblyard2"
        Me.lblyard2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.lblyard2.Size = New System.Drawing.Size(33, 14)
        Me.lblyard2.TabIndex = 11
        Me.lblyard2.Text = "0,0 %"
        '
        'lblyard1disc
        '
        Me.lblyard1disc.AutoSize = True
        Me.lblyard1disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyard1disc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblyard1disc.Location = New System.Drawing.Point(6, 30)
        Me.lblyard1disc.Margin = New System.Windows.Forms.Padding(4)
        Me.lblyard1disc.Name = "lblyard1disc"
        Me.lblyard1disc.Size = New System.Drawing.Size(63, 12)
        Me.lblyard1disc.TabIndex = 12
        Me.lblyard1disc.Text = "without height"
        '
        'lblyard2disc
        '
        Me.lblyard2disc.AutoSize = True
        Me.lblyard2disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyard2disc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblyard2disc.Location = New System.Drawing.Point(113, 30)
        Me.lblyard2disc.Margin = New System.Windows.Forms.Padding(4)
        Me.lblyard2disc.Name = "lblyard2disc"
        Me.lblyard2disc.Size = New System.Drawing.Size(50, 12)
        Me.lblyard2disc.TabIndex = 13
        Me.lblyard2disc.Text = "with height"
        '
        'tablewed
        '
        Me.tablewed.BackColor = System.Drawing.SystemColors.Control
        Me.tablewed.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.tablewed.ColumnCount = 3
        Me.tablewed.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tablewed.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tablewed.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tablewed.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tablewed.Controls.Add(Me.lblwedsw, 0, 0)
        Me.tablewed.Controls.Add(Me.lblwedaw, 1, 0)
        Me.tablewed.Controls.Add(Me.lblwedpw, 2, 0)
        Me.tablewed.Controls.Add(Me.lblfwsw, 0, 1)
        Me.tablewed.Controls.Add(Me.lblfwaw, 1, 1)
        Me.tablewed.Controls.Add(Me.lblfwpw, 2, 1)
        Me.tablewed.Controls.Add(Me.lblrosw, 0, 2)
        Me.tablewed.Controls.Add(Me.lblroaw, 1, 2)
        Me.tablewed.Controls.Add(Me.lblropw, 2, 2)
        Me.tablewed.Controls.Add(Me.lblbusw, 0, 3)
        Me.tablewed.Controls.Add(Me.lblbuaw, 1, 3)
        Me.tablewed.Controls.Add(Me.lblbupw, 2, 3)
        Me.tablewed.Location = New System.Drawing.Point(61, 118)
        Me.tablewed.Margin = New System.Windows.Forms.Padding(0, 0, 6, 6)
        Me.tablewed.Name = "tablewed"
        Me.tablewed.RowCount = 4
        Me.tablewed.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tablewed.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tablewed.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tablewed.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tablewed.Size = New System.Drawing.Size(217, 100)
        Me.tablewed.TabIndex = 14
        '
        'lblwedsw
        '
        Me.lblwedsw.AutoSize = True
        Me.lblwedsw.Location = New System.Drawing.Point(6, 6)
        Me.lblwedsw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblwedsw.Name = "lblwedsw"
        Me.lblwedsw.Size = New System.Drawing.Size(25, 13)
        Me.lblwedsw.TabIndex = 0
        Me.lblwedsw.Text = "SW"
        '
        'lblwedaw
        '
        Me.lblwedaw.AutoSize = True
        Me.lblwedaw.Location = New System.Drawing.Point(77, 6)
        Me.lblwedaw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblwedaw.Name = "lblwedaw"
        Me.lblwedaw.Size = New System.Drawing.Size(25, 13)
        Me.lblwedaw.TabIndex = 1
        Me.lblwedaw.Text = "AW"
        '
        'lblwedpw
        '
        Me.lblwedpw.AutoSize = True
        Me.lblwedpw.Location = New System.Drawing.Point(148, 6)
        Me.lblwedpw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblwedpw.Name = "lblwedpw"
        Me.lblwedpw.Size = New System.Drawing.Size(25, 13)
        Me.lblwedpw.TabIndex = 2
        Me.lblwedpw.Text = "PW"
        '
        'lblfwsw
        '
        Me.lblfwsw.AutoSize = True
        Me.lblfwsw.Location = New System.Drawing.Point(6, 30)
        Me.lblfwsw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblfwsw.Name = "lblfwsw"
        Me.lblfwsw.Size = New System.Drawing.Size(33, 13)
        Me.lblfwsw.TabIndex = 3
        Me.lblfwsw.Text = "0,0 %"
        '
        'lblfwaw
        '
        Me.lblfwaw.AutoSize = True
        Me.lblfwaw.Location = New System.Drawing.Point(77, 30)
        Me.lblfwaw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblfwaw.Name = "lblfwaw"
        Me.lblfwaw.Size = New System.Drawing.Size(33, 13)
        Me.lblfwaw.TabIndex = 4
        Me.lblfwaw.Text = "0,0 %"
        '
        'lblfwpw
        '
        Me.lblfwpw.AutoSize = True
        Me.lblfwpw.Location = New System.Drawing.Point(148, 30)
        Me.lblfwpw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblfwpw.Name = "lblfwpw"
        Me.lblfwpw.Size = New System.Drawing.Size(33, 13)
        Me.lblfwpw.TabIndex = 5
        Me.lblfwpw.Text = "0,0 %"
        '
        'lblrosw
        '
        Me.lblrosw.AutoSize = True
        Me.lblrosw.Location = New System.Drawing.Point(6, 54)
        Me.lblrosw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblrosw.Name = "lblrosw"
        Me.lblrosw.Size = New System.Drawing.Size(33, 13)
        Me.lblrosw.TabIndex = 6
        Me.lblrosw.Text = "0,0 %"
        '
        'lblroaw
        '
        Me.lblroaw.AutoSize = True
        Me.lblroaw.Location = New System.Drawing.Point(77, 54)
        Me.lblroaw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblroaw.Name = "lblroaw"
        Me.lblroaw.Size = New System.Drawing.Size(33, 13)
        Me.lblroaw.TabIndex = 7
        Me.lblroaw.Text = "0,0 %"
        '
        'lblropw
        '
        Me.lblropw.AutoSize = True
        Me.lblropw.Location = New System.Drawing.Point(148, 54)
        Me.lblropw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblropw.Name = "lblropw"
        Me.lblropw.Size = New System.Drawing.Size(33, 13)
        Me.lblropw.TabIndex = 8
        Me.lblropw.Text = "0,0 %"
        '
        'lblbusw
        '
        Me.lblbusw.AutoSize = True
        Me.lblbusw.Location = New System.Drawing.Point(6, 78)
        Me.lblbusw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblbusw.Name = "lblbusw"
        Me.lblbusw.Size = New System.Drawing.Size(33, 13)
        Me.lblbusw.TabIndex = 9
        Me.lblbusw.Text = "0,0 %"
        '
        'lblbuaw
        '
        Me.lblbuaw.AutoSize = True
        Me.lblbuaw.Location = New System.Drawing.Point(77, 78)
        Me.lblbuaw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblbuaw.Name = "lblbuaw"
        Me.lblbuaw.Size = New System.Drawing.Size(33, 13)
        Me.lblbuaw.TabIndex = 10
        Me.lblbuaw.Text = "0,0 %"
        '
        'lblbupw
        '
        Me.lblbupw.AutoSize = True
        Me.lblbupw.Location = New System.Drawing.Point(148, 78)
        Me.lblbupw.Margin = New System.Windows.Forms.Padding(4)
        Me.lblbupw.Name = "lblbupw"
        Me.lblbupw.Size = New System.Drawing.Size(33, 13)
        Me.lblbupw.TabIndex = 11
        Me.lblbupw.Text = "0,0 %"
        '
        'tableput
        '
        Me.tableput.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.tableput.ColumnCount = 2
        Me.tableput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableput.Controls.Add(Me.lblyard1, 0, 0)
        Me.tableput.Controls.Add(Me.lblyard2, 1, 0)
        Me.tableput.Controls.Add(Me.lblyard2disc, 1, 1)
        Me.tableput.Controls.Add(Me.lblyard1disc, 0, 1)
        Me.tableput.Location = New System.Drawing.Point(61, 62)
        Me.tableput.Margin = New System.Windows.Forms.Padding(0, 6, 6, 6)
        Me.tableput.Name = "tableput"
        Me.tableput.RowCount = 2
        Me.tableput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableput.Size = New System.Drawing.Size(217, 50)
        Me.tableput.TabIndex = 15
        '
        'lblwed
        '
        Me.lblwed.AutoSize = True
        Me.lblwed.Location = New System.Drawing.Point(6, 124)
        Me.lblwed.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblwed.Name = "lblwed"
        Me.lblwed.Padding = New System.Windows.Forms.Padding(0, 0, 0, 11)
        Me.lblwed.Size = New System.Drawing.Size(45, 24)
        Me.lblwed.TabIndex = 16
        Me.lblwed.Text = "Wedge:"
        '
        'lblfw
        '
        Me.lblfw.AutoSize = True
        Me.lblfw.Location = New System.Drawing.Point(6, 148)
        Me.lblfw.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblfw.Name = "lblfw"
        Me.lblfw.Padding = New System.Windows.Forms.Padding(0, 0, 0, 11)
        Me.lblfw.Size = New System.Drawing.Size(46, 24)
        Me.lblfw.TabIndex = 17
        Me.lblfw.Text = "Fairway:"
        '
        'lblro
        '
        Me.lblro.AutoSize = True
        Me.lblro.Location = New System.Drawing.Point(6, 172)
        Me.lblro.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblro.Name = "lblro"
        Me.lblro.Padding = New System.Windows.Forms.Padding(0, 0, 0, 11)
        Me.lblro.Size = New System.Drawing.Size(42, 24)
        Me.lblro.TabIndex = 18
        Me.lblro.Text = "Rough:"
        '
        'lblbu
        '
        Me.lblbu.AutoSize = True
        Me.lblbu.Location = New System.Drawing.Point(6, 196)
        Me.lblbu.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblbu.Name = "lblbu"
        Me.lblbu.Padding = New System.Windows.Forms.Padding(0, 0, 0, 11)
        Me.lblbu.Size = New System.Drawing.Size(44, 24)
        Me.lblbu.TabIndex = 19
        Me.lblbu.Text = "Bunker:"
        '
        'programm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 224)
        Me.Controls.Add(Me.lblbu)
        Me.Controls.Add(Me.lblro)
        Me.Controls.Add(Me.lblfw)
        Me.Controls.Add(Me.lblwed)
        Me.Controls.Add(Me.tableput)
        Me.Controls.Add(Me.tablewed)
        Me.Controls.Add(Me.lblgreen)
        Me.Controls.Add(Me.butoption)
        Me.Controls.Add(Me.butsize)
        Me.Controls.Add(Me.lblheight)
        Me.Controls.Add(Me.lblyard)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.txtyard)
        Me.Controls.Add(Me.butminus)
        Me.Controls.Add(Me.butplus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(-1, 0)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "programm"
        Me.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "programm"
        Me.tablewed.ResumeLayout(False)
        Me.tablewed.PerformLayout()
        Me.tableput.ResumeLayout(False)
        Me.tableput.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents butplus As System.Windows.Forms.Button
    Friend WithEvents butminus As System.Windows.Forms.Button
    Friend WithEvents txtyard As System.Windows.Forms.TextBox
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents lblyard As System.Windows.Forms.Label
    Friend WithEvents lblheight As System.Windows.Forms.Label
    Friend WithEvents butsize As System.Windows.Forms.Button
    Friend WithEvents butoption As System.Windows.Forms.Button
    Friend WithEvents lblyard1 As System.Windows.Forms.Label
    Friend WithEvents lblgreen As System.Windows.Forms.Label
    Friend WithEvents lblyard2 As System.Windows.Forms.Label
    Friend WithEvents lblyard1disc As System.Windows.Forms.Label
    Friend WithEvents lblyard2disc As System.Windows.Forms.Label
    Friend WithEvents tablewed As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tableput As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblwedsw As System.Windows.Forms.Label
    Friend WithEvents lblwedaw As System.Windows.Forms.Label
    Friend WithEvents lblwedpw As System.Windows.Forms.Label
    Friend WithEvents lblfwsw As System.Windows.Forms.Label
    Friend WithEvents lblfwaw As System.Windows.Forms.Label
    Friend WithEvents lblfwpw As System.Windows.Forms.Label
    Friend WithEvents lblwed As System.Windows.Forms.Label
    Friend WithEvents lblfw As System.Windows.Forms.Label
    Friend WithEvents lblrosw As System.Windows.Forms.Label
    Friend WithEvents lblroaw As System.Windows.Forms.Label
    Friend WithEvents lblropw As System.Windows.Forms.Label
    Friend WithEvents lblbusw As System.Windows.Forms.Label
    Friend WithEvents lblbuaw As System.Windows.Forms.Label
    Friend WithEvents lblbupw As System.Windows.Forms.Label
    Friend WithEvents lblro As System.Windows.Forms.Label
    Friend WithEvents lblbu As System.Windows.Forms.Label

End Class
