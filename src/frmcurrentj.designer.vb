<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmcurrentj
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdquit As System.Windows.Forms.Button
	Public WithEvents lbllen As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents lbljul As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents lblref As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents lblgreg As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents lbljew As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdquit = New System.Windows.Forms.Button
        Me.lbllen = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lbljul = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblref = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblgreg = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbljew = New System.Windows.Forms.Label
        Me.lblRefD13 = New System.Windows.Forms.Label
        Me.lblRefD12 = New System.Windows.Forms.Label
        Me.lblRefD11 = New System.Windows.Forms.Label
        Me.lblRefD10 = New System.Windows.Forms.Label
        Me.lblRefD09 = New System.Windows.Forms.Label
        Me.lblRefD08 = New System.Windows.Forms.Label
        Me.lblRefD07 = New System.Windows.Forms.Label
        Me.lblRefD06 = New System.Windows.Forms.Label
        Me.lblRefD05 = New System.Windows.Forms.Label
        Me.lblRefD04 = New System.Windows.Forms.Label
        Me.lblRefD03 = New System.Windows.Forms.Label
        Me.lblRefD02 = New System.Windows.Forms.Label
        Me.lblJulD13 = New System.Windows.Forms.Label
        Me.lblJulD12 = New System.Windows.Forms.Label
        Me.lblJulD11 = New System.Windows.Forms.Label
        Me.lblJulD10 = New System.Windows.Forms.Label
        Me.lblJulD09 = New System.Windows.Forms.Label
        Me.lblJulD08 = New System.Windows.Forms.Label
        Me.lblJulD07 = New System.Windows.Forms.Label
        Me.lblJulD06 = New System.Windows.Forms.Label
        Me.lblJulD05 = New System.Windows.Forms.Label
        Me.lblJulD04 = New System.Windows.Forms.Label
        Me.lblJulD03 = New System.Windows.Forms.Label
        Me.lblJulD02 = New System.Windows.Forms.Label
        Me.lblGregD13 = New System.Windows.Forms.Label
        Me.lblGregD12 = New System.Windows.Forms.Label
        Me.lblGregD11 = New System.Windows.Forms.Label
        Me.lblGregD10 = New System.Windows.Forms.Label
        Me.lblGregD09 = New System.Windows.Forms.Label
        Me.lblGregD08 = New System.Windows.Forms.Label
        Me.lblGregD07 = New System.Windows.Forms.Label
        Me.lblGregD06 = New System.Windows.Forms.Label
        Me.lblGregD05 = New System.Windows.Forms.Label
        Me.lblGregD04 = New System.Windows.Forms.Label
        Me.lblGregD03 = New System.Windows.Forms.Label
        Me.lblGregD02 = New System.Windows.Forms.Label
        Me.lblJewD12 = New System.Windows.Forms.Label
        Me.lblJewD11 = New System.Windows.Forms.Label
        Me.lblJewD10 = New System.Windows.Forms.Label
        Me.lblJewD09 = New System.Windows.Forms.Label
        Me.lblJewD08 = New System.Windows.Forms.Label
        Me.lblJewD07 = New System.Windows.Forms.Label
        Me.lblJewD06 = New System.Windows.Forms.Label
        Me.lblJewD05 = New System.Windows.Forms.Label
        Me.lblJewD02 = New System.Windows.Forms.Label
        Me.lblRefD01 = New System.Windows.Forms.Label
        Me.lblGregD01 = New System.Windows.Forms.Label
        Me.lblJewD01 = New System.Windows.Forms.Label
        Me.lblWeekDay13 = New System.Windows.Forms.Label
        Me.lblWeekDay12 = New System.Windows.Forms.Label
        Me.lblWeekDay11 = New System.Windows.Forms.Label
        Me.lblWeekDay10 = New System.Windows.Forms.Label
        Me.lblWeekDay09 = New System.Windows.Forms.Label
        Me.lblWeekDay08 = New System.Windows.Forms.Label
        Me.lblWeekDay07 = New System.Windows.Forms.Label
        Me.lblWeekDay06 = New System.Windows.Forms.Label
        Me.lblWeekDay05 = New System.Windows.Forms.Label
        Me.lblWeekDay04 = New System.Windows.Forms.Label
        Me.lblWeekDay03 = New System.Windows.Forms.Label
        Me.lblWeekDay02 = New System.Windows.Forms.Label
        Me.lblRefD00 = New System.Windows.Forms.Label
        Me.lblJulD00 = New System.Windows.Forms.Label
        Me.lblGregD00 = New System.Windows.Forms.Label
        Me.lblJewD00 = New System.Windows.Forms.Label
        Me.lblWeekDay01 = New System.Windows.Forms.Label
        Me.lblWeekDay00 = New System.Windows.Forms.Label
        Me.lblJewD03 = New System.Windows.Forms.Label
        Me.lblJewD04 = New System.Windows.Forms.Label
        Me.lblJulD01 = New System.Windows.Forms.Label
        Me.lblJewD13 = New System.Windows.Forms.Label
        Me.lblJewM00 = New System.Windows.Forms.Label
        Me.lblJewM01 = New System.Windows.Forms.Label
        Me.lblNumD01 = New System.Windows.Forms.Label
        Me.lblJewM02 = New System.Windows.Forms.Label
        Me.lblJewM03 = New System.Windows.Forms.Label
        Me.lblJewM04 = New System.Windows.Forms.Label
        Me.lblJewM05 = New System.Windows.Forms.Label
        Me.lblJewM06 = New System.Windows.Forms.Label
        Me.lblJewM07 = New System.Windows.Forms.Label
        Me.lblJewM08 = New System.Windows.Forms.Label
        Me.lblJewM09 = New System.Windows.Forms.Label
        Me.lblJewM10 = New System.Windows.Forms.Label
        Me.lblJewM11 = New System.Windows.Forms.Label
        Me.lblJewM12 = New System.Windows.Forms.Label
        Me.lblJewM13 = New System.Windows.Forms.Label
        Me.lblNumD02 = New System.Windows.Forms.Label
        Me.lblNumD03 = New System.Windows.Forms.Label
        Me.lblNumD04 = New System.Windows.Forms.Label
        Me.lblNumD05 = New System.Windows.Forms.Label
        Me.lblNumD06 = New System.Windows.Forms.Label
        Me.lblNumD07 = New System.Windows.Forms.Label
        Me.lblNumD08 = New System.Windows.Forms.Label
        Me.lblNumD09 = New System.Windows.Forms.Label
        Me.lblNumD10 = New System.Windows.Forms.Label
        Me.lblNumD11 = New System.Windows.Forms.Label
        Me.lblNumD12 = New System.Windows.Forms.Label
        Me.lblNumD13 = New System.Windows.Forms.Label
        Me.cmdnmdisplay = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdquit
        '
        Me.cmdquit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdquit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdquit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdquit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdquit.Location = New System.Drawing.Point(49, 12)
        Me.cmdquit.Name = "cmdquit"
        Me.cmdquit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdquit.Size = New System.Drawing.Size(112, 50)
        Me.cmdquit.TabIndex = 0
        Me.cmdquit.Text = "Close Window"
        Me.cmdquit.UseVisualStyleBackColor = False
        '
        'lbllen
        '
        Me.lbllen.BackColor = System.Drawing.SystemColors.Control
        Me.lbllen.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllen.Location = New System.Drawing.Point(719, 98)
        Me.lbllen.Name = "lbllen"
        Me.lbllen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllen.Size = New System.Drawing.Size(381, 17)
        Me.lbllen.TabIndex = 10
        Me.lbllen.Text = "lbllen"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(841, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(276, 17)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Leap Years 3, 6, 8, 11, 14, 17, and 19"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(46, 130)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(95, 17)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Julian Date:"
        '
        'lbljul
        '
        Me.lbljul.BackColor = System.Drawing.SystemColors.Control
        Me.lbljul.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljul.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbljul.Location = New System.Drawing.Point(140, 130)
        Me.lbljul.Name = "lbljul"
        Me.lbljul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljul.Size = New System.Drawing.Size(149, 17)
        Me.lbljul.TabIndex = 7
        Me.lbljul.Text = "lbljul"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(719, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(128, 17)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Reference Date:"
        '
        'lblref
        '
        Me.lblref.BackColor = System.Drawing.SystemColors.Control
        Me.lblref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblref.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblref.Location = New System.Drawing.Point(853, 130)
        Me.lblref.Name = "lblref"
        Me.lblref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblref.Size = New System.Drawing.Size(89, 17)
        Me.lblref.TabIndex = 5
        Me.lblref.Text = "Label5"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(46, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(120, 17)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Gregorian Date:"
        '
        'lblgreg
        '
        Me.lblgreg.BackColor = System.Drawing.SystemColors.Control
        Me.lblgreg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgreg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgreg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgreg.Location = New System.Drawing.Point(177, 102)
        Me.lblgreg.Name = "lblgreg"
        Me.lblgreg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgreg.Size = New System.Drawing.Size(193, 17)
        Me.lblgreg.TabIndex = 3
        Me.lblgreg.Text = "Gregorian"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(46, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(101, 17)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Jewish Day:"
        '
        'lbljew
        '
        Me.lbljew.BackColor = System.Drawing.SystemColors.Control
        Me.lbljew.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbljew.Location = New System.Drawing.Point(177, 81)
        Me.lbljew.Name = "lbljew"
        Me.lbljew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljew.Size = New System.Drawing.Size(145, 17)
        Me.lbljew.TabIndex = 1
        Me.lbljew.Text = "lbljew"
        '
        'lblRefD13
        '
        Me.lblRefD13.AutoSize = True
        Me.lblRefD13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD13.Location = New System.Drawing.Point(1049, 550)
        Me.lblRefD13.Name = "lblRefD13"
        Me.lblRefD13.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD13.TabIndex = 311
        Me.lblRefD13.Text = "lblRefD13"
        '
        'lblRefD12
        '
        Me.lblRefD12.AutoSize = True
        Me.lblRefD12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD12.Location = New System.Drawing.Point(1049, 505)
        Me.lblRefD12.Name = "lblRefD12"
        Me.lblRefD12.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD12.TabIndex = 310
        Me.lblRefD12.Text = "lblRefD12"
        '
        'lblRefD11
        '
        Me.lblRefD11.AutoSize = True
        Me.lblRefD11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD11.Location = New System.Drawing.Point(1049, 487)
        Me.lblRefD11.Name = "lblRefD11"
        Me.lblRefD11.Size = New System.Drawing.Size(76, 18)
        Me.lblRefD11.TabIndex = 309
        Me.lblRefD11.Text = "lblRefD11"
        '
        'lblRefD10
        '
        Me.lblRefD10.AutoSize = True
        Me.lblRefD10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD10.Location = New System.Drawing.Point(1049, 469)
        Me.lblRefD10.Name = "lblRefD10"
        Me.lblRefD10.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD10.TabIndex = 308
        Me.lblRefD10.Text = "lblRefD10"
        '
        'lblRefD09
        '
        Me.lblRefD09.AutoSize = True
        Me.lblRefD09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD09.Location = New System.Drawing.Point(1049, 424)
        Me.lblRefD09.Name = "lblRefD09"
        Me.lblRefD09.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD09.TabIndex = 307
        Me.lblRefD09.Text = "lblRefD09"
        '
        'lblRefD08
        '
        Me.lblRefD08.AutoSize = True
        Me.lblRefD08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD08.Location = New System.Drawing.Point(1049, 406)
        Me.lblRefD08.Name = "lblRefD08"
        Me.lblRefD08.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD08.TabIndex = 306
        Me.lblRefD08.Text = "lblRefD08"
        '
        'lblRefD07
        '
        Me.lblRefD07.AutoSize = True
        Me.lblRefD07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD07.Location = New System.Drawing.Point(1049, 385)
        Me.lblRefD07.Name = "lblRefD07"
        Me.lblRefD07.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD07.TabIndex = 305
        Me.lblRefD07.Text = "lblRefD07"
        '
        'lblRefD06
        '
        Me.lblRefD06.AutoSize = True
        Me.lblRefD06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD06.Location = New System.Drawing.Point(1049, 339)
        Me.lblRefD06.Name = "lblRefD06"
        Me.lblRefD06.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD06.TabIndex = 304
        Me.lblRefD06.Text = "lblRefD06"
        '
        'lblRefD05
        '
        Me.lblRefD05.AutoSize = True
        Me.lblRefD05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD05.Location = New System.Drawing.Point(1049, 321)
        Me.lblRefD05.Name = "lblRefD05"
        Me.lblRefD05.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD05.TabIndex = 303
        Me.lblRefD05.Text = "lblRefD05"
        '
        'lblRefD04
        '
        Me.lblRefD04.AutoSize = True
        Me.lblRefD04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD04.Location = New System.Drawing.Point(1049, 303)
        Me.lblRefD04.Name = "lblRefD04"
        Me.lblRefD04.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD04.TabIndex = 302
        Me.lblRefD04.Text = "lblRefD04"
        '
        'lblRefD03
        '
        Me.lblRefD03.AutoSize = True
        Me.lblRefD03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD03.Location = New System.Drawing.Point(1049, 265)
        Me.lblRefD03.Name = "lblRefD03"
        Me.lblRefD03.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD03.TabIndex = 301
        Me.lblRefD03.Text = "lblRefD03"
        '
        'lblRefD02
        '
        Me.lblRefD02.AutoSize = True
        Me.lblRefD02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD02.Location = New System.Drawing.Point(1049, 247)
        Me.lblRefD02.Name = "lblRefD02"
        Me.lblRefD02.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD02.TabIndex = 300
        Me.lblRefD02.Text = "lblRefD02"
        '
        'lblJulD13
        '
        Me.lblJulD13.AutoSize = True
        Me.lblJulD13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD13.Location = New System.Drawing.Point(882, 550)
        Me.lblJulD13.Name = "lblJulD13"
        Me.lblJulD13.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD13.TabIndex = 299
        Me.lblJulD13.Text = "lblJulD13"
        '
        'lblJulD12
        '
        Me.lblJulD12.AutoSize = True
        Me.lblJulD12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD12.Location = New System.Drawing.Point(882, 505)
        Me.lblJulD12.Name = "lblJulD12"
        Me.lblJulD12.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD12.TabIndex = 298
        Me.lblJulD12.Text = "lblJulD12"
        '
        'lblJulD11
        '
        Me.lblJulD11.AutoSize = True
        Me.lblJulD11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD11.Location = New System.Drawing.Point(882, 487)
        Me.lblJulD11.Name = "lblJulD11"
        Me.lblJulD11.Size = New System.Drawing.Size(71, 18)
        Me.lblJulD11.TabIndex = 297
        Me.lblJulD11.Text = "lblJulD11"
        '
        'lblJulD10
        '
        Me.lblJulD10.AutoSize = True
        Me.lblJulD10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD10.Location = New System.Drawing.Point(882, 469)
        Me.lblJulD10.Name = "lblJulD10"
        Me.lblJulD10.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD10.TabIndex = 296
        Me.lblJulD10.Text = "lblJulD10"
        '
        'lblJulD09
        '
        Me.lblJulD09.AutoSize = True
        Me.lblJulD09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD09.Location = New System.Drawing.Point(882, 424)
        Me.lblJulD09.Name = "lblJulD09"
        Me.lblJulD09.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD09.TabIndex = 295
        Me.lblJulD09.Text = "lblJulD09"
        '
        'lblJulD08
        '
        Me.lblJulD08.AutoSize = True
        Me.lblJulD08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD08.Location = New System.Drawing.Point(882, 406)
        Me.lblJulD08.Name = "lblJulD08"
        Me.lblJulD08.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD08.TabIndex = 294
        Me.lblJulD08.Text = "lblJulD08"
        '
        'lblJulD07
        '
        Me.lblJulD07.AutoSize = True
        Me.lblJulD07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD07.Location = New System.Drawing.Point(881, 385)
        Me.lblJulD07.Name = "lblJulD07"
        Me.lblJulD07.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD07.TabIndex = 293
        Me.lblJulD07.Text = "lblJulD07"
        '
        'lblJulD06
        '
        Me.lblJulD06.AutoSize = True
        Me.lblJulD06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD06.Location = New System.Drawing.Point(882, 339)
        Me.lblJulD06.Name = "lblJulD06"
        Me.lblJulD06.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD06.TabIndex = 292
        Me.lblJulD06.Text = "lblJulD06"
        '
        'lblJulD05
        '
        Me.lblJulD05.AutoSize = True
        Me.lblJulD05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD05.Location = New System.Drawing.Point(882, 321)
        Me.lblJulD05.Name = "lblJulD05"
        Me.lblJulD05.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD05.TabIndex = 291
        Me.lblJulD05.Text = "lblJulD05"
        '
        'lblJulD04
        '
        Me.lblJulD04.AutoSize = True
        Me.lblJulD04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD04.Location = New System.Drawing.Point(882, 303)
        Me.lblJulD04.Name = "lblJulD04"
        Me.lblJulD04.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD04.TabIndex = 290
        Me.lblJulD04.Text = "lblJulD04"
        '
        'lblJulD03
        '
        Me.lblJulD03.AutoSize = True
        Me.lblJulD03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD03.Location = New System.Drawing.Point(882, 265)
        Me.lblJulD03.Name = "lblJulD03"
        Me.lblJulD03.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD03.TabIndex = 289
        Me.lblJulD03.Text = "lblJulD03"
        '
        'lblJulD02
        '
        Me.lblJulD02.AutoSize = True
        Me.lblJulD02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD02.Location = New System.Drawing.Point(881, 247)
        Me.lblJulD02.Name = "lblJulD02"
        Me.lblJulD02.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD02.TabIndex = 288
        Me.lblJulD02.Text = "lblJulD02"
        '
        'lblGregD13
        '
        Me.lblGregD13.AutoSize = True
        Me.lblGregD13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD13.Location = New System.Drawing.Point(702, 550)
        Me.lblGregD13.Name = "lblGregD13"
        Me.lblGregD13.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD13.TabIndex = 287
        Me.lblGregD13.Text = "lblGregD13"
        '
        'lblGregD12
        '
        Me.lblGregD12.AutoSize = True
        Me.lblGregD12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD12.Location = New System.Drawing.Point(702, 505)
        Me.lblGregD12.Name = "lblGregD12"
        Me.lblGregD12.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD12.TabIndex = 286
        Me.lblGregD12.Text = "lblGregD12"
        '
        'lblGregD11
        '
        Me.lblGregD11.AutoSize = True
        Me.lblGregD11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD11.Location = New System.Drawing.Point(702, 487)
        Me.lblGregD11.Name = "lblGregD11"
        Me.lblGregD11.Size = New System.Drawing.Size(87, 18)
        Me.lblGregD11.TabIndex = 285
        Me.lblGregD11.Text = "lblGregD11"
        '
        'lblGregD10
        '
        Me.lblGregD10.AutoSize = True
        Me.lblGregD10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD10.Location = New System.Drawing.Point(702, 469)
        Me.lblGregD10.Name = "lblGregD10"
        Me.lblGregD10.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD10.TabIndex = 284
        Me.lblGregD10.Text = "lblGregD10"
        '
        'lblGregD09
        '
        Me.lblGregD09.AutoSize = True
        Me.lblGregD09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD09.Location = New System.Drawing.Point(702, 424)
        Me.lblGregD09.Name = "lblGregD09"
        Me.lblGregD09.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD09.TabIndex = 283
        Me.lblGregD09.Text = "lblGregD09"
        '
        'lblGregD08
        '
        Me.lblGregD08.AutoSize = True
        Me.lblGregD08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD08.Location = New System.Drawing.Point(702, 406)
        Me.lblGregD08.Name = "lblGregD08"
        Me.lblGregD08.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD08.TabIndex = 282
        Me.lblGregD08.Text = "lblGregD08"
        '
        'lblGregD07
        '
        Me.lblGregD07.AutoSize = True
        Me.lblGregD07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD07.Location = New System.Drawing.Point(702, 385)
        Me.lblGregD07.Name = "lblGregD07"
        Me.lblGregD07.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD07.TabIndex = 281
        Me.lblGregD07.Text = "lblGregD07"
        '
        'lblGregD06
        '
        Me.lblGregD06.AutoSize = True
        Me.lblGregD06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD06.Location = New System.Drawing.Point(702, 339)
        Me.lblGregD06.Name = "lblGregD06"
        Me.lblGregD06.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD06.TabIndex = 280
        Me.lblGregD06.Text = "lblGregD06"
        '
        'lblGregD05
        '
        Me.lblGregD05.AutoSize = True
        Me.lblGregD05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD05.Location = New System.Drawing.Point(702, 321)
        Me.lblGregD05.Name = "lblGregD05"
        Me.lblGregD05.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD05.TabIndex = 279
        Me.lblGregD05.Text = "lblGregD05"
        '
        'lblGregD04
        '
        Me.lblGregD04.AutoSize = True
        Me.lblGregD04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD04.Location = New System.Drawing.Point(702, 303)
        Me.lblGregD04.Name = "lblGregD04"
        Me.lblGregD04.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD04.TabIndex = 278
        Me.lblGregD04.Text = "lblGregD04"
        '
        'lblGregD03
        '
        Me.lblGregD03.AutoSize = True
        Me.lblGregD03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD03.Location = New System.Drawing.Point(702, 265)
        Me.lblGregD03.Name = "lblGregD03"
        Me.lblGregD03.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD03.TabIndex = 277
        Me.lblGregD03.Text = "lblGregD03"
        '
        'lblGregD02
        '
        Me.lblGregD02.AutoSize = True
        Me.lblGregD02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD02.Location = New System.Drawing.Point(702, 247)
        Me.lblGregD02.Name = "lblGregD02"
        Me.lblGregD02.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD02.TabIndex = 276
        Me.lblGregD02.Text = "lblGregD02"
        '
        'lblJewD12
        '
        Me.lblJewD12.AutoSize = True
        Me.lblJewD12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD12.Location = New System.Drawing.Point(531, 505)
        Me.lblJewD12.Name = "lblJewD12"
        Me.lblJewD12.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD12.TabIndex = 275
        Me.lblJewD12.Text = "lblJewD12"
        '
        'lblJewD11
        '
        Me.lblJewD11.AutoSize = True
        Me.lblJewD11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD11.Location = New System.Drawing.Point(531, 487)
        Me.lblJewD11.Name = "lblJewD11"
        Me.lblJewD11.Size = New System.Drawing.Size(80, 18)
        Me.lblJewD11.TabIndex = 274
        Me.lblJewD11.Text = "lblJewD11"
        '
        'lblJewD10
        '
        Me.lblJewD10.AutoSize = True
        Me.lblJewD10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD10.Location = New System.Drawing.Point(531, 469)
        Me.lblJewD10.Name = "lblJewD10"
        Me.lblJewD10.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD10.TabIndex = 273
        Me.lblJewD10.Text = "lblJewD10"
        '
        'lblJewD09
        '
        Me.lblJewD09.AutoSize = True
        Me.lblJewD09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD09.Location = New System.Drawing.Point(531, 424)
        Me.lblJewD09.Name = "lblJewD09"
        Me.lblJewD09.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD09.TabIndex = 272
        Me.lblJewD09.Text = "lblJewD09"
        '
        'lblJewD08
        '
        Me.lblJewD08.AutoSize = True
        Me.lblJewD08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD08.Location = New System.Drawing.Point(531, 406)
        Me.lblJewD08.Name = "lblJewD08"
        Me.lblJewD08.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD08.TabIndex = 271
        Me.lblJewD08.Text = "lblJewD08"
        '
        'lblJewD07
        '
        Me.lblJewD07.AutoSize = True
        Me.lblJewD07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD07.Location = New System.Drawing.Point(531, 385)
        Me.lblJewD07.Name = "lblJewD07"
        Me.lblJewD07.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD07.TabIndex = 270
        Me.lblJewD07.Text = "lblJewD07"
        '
        'lblJewD06
        '
        Me.lblJewD06.AutoSize = True
        Me.lblJewD06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD06.Location = New System.Drawing.Point(531, 339)
        Me.lblJewD06.Name = "lblJewD06"
        Me.lblJewD06.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD06.TabIndex = 269
        Me.lblJewD06.Text = "lblJewD06"
        '
        'lblJewD05
        '
        Me.lblJewD05.AutoSize = True
        Me.lblJewD05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD05.Location = New System.Drawing.Point(531, 321)
        Me.lblJewD05.Name = "lblJewD05"
        Me.lblJewD05.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD05.TabIndex = 268
        Me.lblJewD05.Text = "lblJewD05"
        '
        'lblJewD02
        '
        Me.lblJewD02.AutoSize = True
        Me.lblJewD02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD02.Location = New System.Drawing.Point(531, 247)
        Me.lblJewD02.Name = "lblJewD02"
        Me.lblJewD02.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD02.TabIndex = 267
        Me.lblJewD02.Text = "lblJewD02"
        '
        'lblRefD01
        '
        Me.lblRefD01.AutoSize = True
        Me.lblRefD01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD01.Location = New System.Drawing.Point(1049, 227)
        Me.lblRefD01.Name = "lblRefD01"
        Me.lblRefD01.Size = New System.Drawing.Size(77, 18)
        Me.lblRefD01.TabIndex = 254
        Me.lblRefD01.Text = "lblRefD01"
        '
        'lblGregD01
        '
        Me.lblGregD01.AutoSize = True
        Me.lblGregD01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD01.Location = New System.Drawing.Point(702, 227)
        Me.lblGregD01.Name = "lblGregD01"
        Me.lblGregD01.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD01.TabIndex = 253
        Me.lblGregD01.Text = "lblGregD01"
        '
        'lblJewD01
        '
        Me.lblJewD01.AutoSize = True
        Me.lblJewD01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD01.Location = New System.Drawing.Point(531, 227)
        Me.lblJewD01.Name = "lblJewD01"
        Me.lblJewD01.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD01.TabIndex = 252
        Me.lblJewD01.Text = "lblJewD01"
        '
        'lblWeekDay13
        '
        Me.lblWeekDay13.AutoSize = True
        Me.lblWeekDay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay13.Location = New System.Drawing.Point(384, 550)
        Me.lblWeekDay13.Name = "lblWeekDay13"
        Me.lblWeekDay13.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay13.TabIndex = 266
        Me.lblWeekDay13.Text = "lblWeekDay13"
        '
        'lblWeekDay12
        '
        Me.lblWeekDay12.AutoSize = True
        Me.lblWeekDay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay12.Location = New System.Drawing.Point(384, 505)
        Me.lblWeekDay12.Name = "lblWeekDay12"
        Me.lblWeekDay12.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay12.TabIndex = 265
        Me.lblWeekDay12.Text = "lblWeekDay12"
        '
        'lblWeekDay11
        '
        Me.lblWeekDay11.AutoSize = True
        Me.lblWeekDay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay11.Location = New System.Drawing.Point(384, 487)
        Me.lblWeekDay11.Name = "lblWeekDay11"
        Me.lblWeekDay11.Size = New System.Drawing.Size(109, 18)
        Me.lblWeekDay11.TabIndex = 264
        Me.lblWeekDay11.Text = "lblWeekDay11"
        '
        'lblWeekDay10
        '
        Me.lblWeekDay10.AutoSize = True
        Me.lblWeekDay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay10.Location = New System.Drawing.Point(384, 469)
        Me.lblWeekDay10.Name = "lblWeekDay10"
        Me.lblWeekDay10.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay10.TabIndex = 263
        Me.lblWeekDay10.Text = "lblWeekDay10"
        '
        'lblWeekDay09
        '
        Me.lblWeekDay09.AutoSize = True
        Me.lblWeekDay09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay09.Location = New System.Drawing.Point(384, 424)
        Me.lblWeekDay09.Name = "lblWeekDay09"
        Me.lblWeekDay09.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay09.TabIndex = 262
        Me.lblWeekDay09.Text = "lblWeekDay09"
        '
        'lblWeekDay08
        '
        Me.lblWeekDay08.AutoSize = True
        Me.lblWeekDay08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay08.Location = New System.Drawing.Point(384, 406)
        Me.lblWeekDay08.Name = "lblWeekDay08"
        Me.lblWeekDay08.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay08.TabIndex = 261
        Me.lblWeekDay08.Text = "lblWeekDay08"
        '
        'lblWeekDay07
        '
        Me.lblWeekDay07.AutoSize = True
        Me.lblWeekDay07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay07.Location = New System.Drawing.Point(384, 385)
        Me.lblWeekDay07.Name = "lblWeekDay07"
        Me.lblWeekDay07.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay07.TabIndex = 260
        Me.lblWeekDay07.Text = "lblWeekDay07"
        '
        'lblWeekDay06
        '
        Me.lblWeekDay06.AutoSize = True
        Me.lblWeekDay06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay06.Location = New System.Drawing.Point(384, 339)
        Me.lblWeekDay06.Name = "lblWeekDay06"
        Me.lblWeekDay06.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay06.TabIndex = 259
        Me.lblWeekDay06.Text = "lblWeekDay06"
        '
        'lblWeekDay05
        '
        Me.lblWeekDay05.AutoSize = True
        Me.lblWeekDay05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay05.Location = New System.Drawing.Point(384, 321)
        Me.lblWeekDay05.Name = "lblWeekDay05"
        Me.lblWeekDay05.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay05.TabIndex = 258
        Me.lblWeekDay05.Text = "lblWeekDay05"
        '
        'lblWeekDay04
        '
        Me.lblWeekDay04.AutoSize = True
        Me.lblWeekDay04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay04.Location = New System.Drawing.Point(384, 303)
        Me.lblWeekDay04.Name = "lblWeekDay04"
        Me.lblWeekDay04.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay04.TabIndex = 257
        Me.lblWeekDay04.Text = "lblWeekDay04"
        '
        'lblWeekDay03
        '
        Me.lblWeekDay03.AutoSize = True
        Me.lblWeekDay03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay03.Location = New System.Drawing.Point(384, 265)
        Me.lblWeekDay03.Name = "lblWeekDay03"
        Me.lblWeekDay03.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay03.TabIndex = 256
        Me.lblWeekDay03.Text = "lblWeekDay03"
        '
        'lblWeekDay02
        '
        Me.lblWeekDay02.AutoSize = True
        Me.lblWeekDay02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay02.Location = New System.Drawing.Point(384, 247)
        Me.lblWeekDay02.Name = "lblWeekDay02"
        Me.lblWeekDay02.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay02.TabIndex = 255
        Me.lblWeekDay02.Text = "lblWeekDay02"
        '
        'lblRefD00
        '
        Me.lblRefD00.AutoSize = True
        Me.lblRefD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefD00.Location = New System.Drawing.Point(1048, 194)
        Me.lblRefD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRefD00.Name = "lblRefD00"
        Me.lblRefD00.Size = New System.Drawing.Size(160, 23)
        Me.lblRefD00.TabIndex = 250
        Me.lblRefD00.Text = "Reference Date"
        '
        'lblJulD00
        '
        Me.lblJulD00.AutoSize = True
        Me.lblJulD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD00.Location = New System.Drawing.Point(880, 194)
        Me.lblJulD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJulD00.Name = "lblJulD00"
        Me.lblJulD00.Size = New System.Drawing.Size(123, 23)
        Me.lblJulD00.TabIndex = 249
        Me.lblJulD00.Text = "Julian Date"
        '
        'lblGregD00
        '
        Me.lblGregD00.AutoSize = True
        Me.lblGregD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD00.Location = New System.Drawing.Point(701, 194)
        Me.lblGregD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGregD00.Name = "lblGregD00"
        Me.lblGregD00.Size = New System.Drawing.Size(161, 23)
        Me.lblGregD00.TabIndex = 248
        Me.lblGregD00.Text = "Gregorian Date"
        '
        'lblJewD00
        '
        Me.lblJewD00.AutoSize = True
        Me.lblJewD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD00.Location = New System.Drawing.Point(530, 194)
        Me.lblJewD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJewD00.Name = "lblJewD00"
        Me.lblJewD00.Size = New System.Drawing.Size(129, 23)
        Me.lblJewD00.TabIndex = 247
        Me.lblJewD00.Text = "Jewish Date"
        '
        'lblWeekDay01
        '
        Me.lblWeekDay01.AutoSize = True
        Me.lblWeekDay01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay01.Location = New System.Drawing.Point(384, 227)
        Me.lblWeekDay01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWeekDay01.Name = "lblWeekDay01"
        Me.lblWeekDay01.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay01.TabIndex = 251
        Me.lblWeekDay01.Text = "lblWeekDay01"
        '
        'lblWeekDay00
        '
        Me.lblWeekDay00.AutoSize = True
        Me.lblWeekDay00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay00.Location = New System.Drawing.Point(383, 194)
        Me.lblWeekDay00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWeekDay00.Name = "lblWeekDay00"
        Me.lblWeekDay00.Size = New System.Drawing.Size(103, 23)
        Me.lblWeekDay00.TabIndex = 246
        Me.lblWeekDay00.Text = "WeekDay"
        '
        'lblJewD03
        '
        Me.lblJewD03.AutoSize = True
        Me.lblJewD03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD03.Location = New System.Drawing.Point(531, 265)
        Me.lblJewD03.Name = "lblJewD03"
        Me.lblJewD03.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD03.TabIndex = 312
        Me.lblJewD03.Text = "lblJewD03"
        '
        'lblJewD04
        '
        Me.lblJewD04.AutoSize = True
        Me.lblJewD04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD04.Location = New System.Drawing.Point(531, 303)
        Me.lblJewD04.Name = "lblJewD04"
        Me.lblJewD04.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD04.TabIndex = 313
        Me.lblJewD04.Text = "lblJewD04"
        '
        'lblJulD01
        '
        Me.lblJulD01.AutoSize = True
        Me.lblJulD01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD01.Location = New System.Drawing.Point(881, 227)
        Me.lblJulD01.Name = "lblJulD01"
        Me.lblJulD01.Size = New System.Drawing.Size(72, 18)
        Me.lblJulD01.TabIndex = 314
        Me.lblJulD01.Text = "lblJulD01"
        '
        'lblJewD13
        '
        Me.lblJewD13.AutoSize = True
        Me.lblJewD13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD13.Location = New System.Drawing.Point(531, 550)
        Me.lblJewD13.Name = "lblJewD13"
        Me.lblJewD13.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD13.TabIndex = 315
        Me.lblJewD13.Text = "lblJewD13"
        '
        'lblJewM00
        '
        Me.lblJewM00.AutoSize = True
        Me.lblJewM00.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM00.Location = New System.Drawing.Point(54, 195)
        Me.lblJewM00.Name = "lblJewM00"
        Me.lblJewM00.Size = New System.Drawing.Size(139, 22)
        Me.lblJewM00.TabIndex = 316
        Me.lblJewM00.Text = "Jewish Month"
        '
        'lblJewM01
        '
        Me.lblJewM01.AutoSize = True
        Me.lblJewM01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM01.Location = New System.Drawing.Point(55, 227)
        Me.lblJewM01.Name = "lblJewM01"
        Me.lblJewM01.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM01.TabIndex = 318
        Me.lblJewM01.Text = "lblJewM01"
        '
        'lblNumD01
        '
        Me.lblNumD01.AutoSize = True
        Me.lblNumD01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD01.Location = New System.Drawing.Point(234, 227)
        Me.lblNumD01.Name = "lblNumD01"
        Me.lblNumD01.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD01.TabIndex = 319
        Me.lblNumD01.Text = "lblNumD01"
        '
        'lblJewM02
        '
        Me.lblJewM02.AutoSize = True
        Me.lblJewM02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM02.Location = New System.Drawing.Point(55, 247)
        Me.lblJewM02.Name = "lblJewM02"
        Me.lblJewM02.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM02.TabIndex = 320
        Me.lblJewM02.Text = "lblJewM02"
        '
        'lblJewM03
        '
        Me.lblJewM03.AutoSize = True
        Me.lblJewM03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM03.Location = New System.Drawing.Point(55, 265)
        Me.lblJewM03.Name = "lblJewM03"
        Me.lblJewM03.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM03.TabIndex = 321
        Me.lblJewM03.Text = "lblJewM03"
        '
        'lblJewM04
        '
        Me.lblJewM04.AutoSize = True
        Me.lblJewM04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM04.Location = New System.Drawing.Point(55, 303)
        Me.lblJewM04.Name = "lblJewM04"
        Me.lblJewM04.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM04.TabIndex = 322
        Me.lblJewM04.Text = "lblJewM04"
        '
        'lblJewM05
        '
        Me.lblJewM05.AutoSize = True
        Me.lblJewM05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM05.Location = New System.Drawing.Point(55, 321)
        Me.lblJewM05.Name = "lblJewM05"
        Me.lblJewM05.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM05.TabIndex = 323
        Me.lblJewM05.Text = "lblJewM05"
        '
        'lblJewM06
        '
        Me.lblJewM06.AutoSize = True
        Me.lblJewM06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM06.Location = New System.Drawing.Point(55, 339)
        Me.lblJewM06.Name = "lblJewM06"
        Me.lblJewM06.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM06.TabIndex = 324
        Me.lblJewM06.Text = "lblJewM06"
        '
        'lblJewM07
        '
        Me.lblJewM07.AutoSize = True
        Me.lblJewM07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM07.Location = New System.Drawing.Point(55, 385)
        Me.lblJewM07.Name = "lblJewM07"
        Me.lblJewM07.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM07.TabIndex = 325
        Me.lblJewM07.Text = "lblJewM07"
        '
        'lblJewM08
        '
        Me.lblJewM08.AutoSize = True
        Me.lblJewM08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM08.Location = New System.Drawing.Point(55, 406)
        Me.lblJewM08.Name = "lblJewM08"
        Me.lblJewM08.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM08.TabIndex = 326
        Me.lblJewM08.Text = "lblJewM08"
        '
        'lblJewM09
        '
        Me.lblJewM09.AutoSize = True
        Me.lblJewM09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM09.Location = New System.Drawing.Point(55, 424)
        Me.lblJewM09.Name = "lblJewM09"
        Me.lblJewM09.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM09.TabIndex = 327
        Me.lblJewM09.Text = "lblJewM09"
        '
        'lblJewM10
        '
        Me.lblJewM10.AutoSize = True
        Me.lblJewM10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM10.Location = New System.Drawing.Point(55, 469)
        Me.lblJewM10.Name = "lblJewM10"
        Me.lblJewM10.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM10.TabIndex = 328
        Me.lblJewM10.Text = "lblJewM10"
        '
        'lblJewM11
        '
        Me.lblJewM11.AutoSize = True
        Me.lblJewM11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM11.Location = New System.Drawing.Point(55, 487)
        Me.lblJewM11.Name = "lblJewM11"
        Me.lblJewM11.Size = New System.Drawing.Size(81, 18)
        Me.lblJewM11.TabIndex = 329
        Me.lblJewM11.Text = "lblJewM11"
        '
        'lblJewM12
        '
        Me.lblJewM12.AutoSize = True
        Me.lblJewM12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM12.Location = New System.Drawing.Point(55, 505)
        Me.lblJewM12.Name = "lblJewM12"
        Me.lblJewM12.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM12.TabIndex = 330
        Me.lblJewM12.Text = "lblJewM12"
        '
        'lblJewM13
        '
        Me.lblJewM13.AutoSize = True
        Me.lblJewM13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM13.Location = New System.Drawing.Point(55, 550)
        Me.lblJewM13.Name = "lblJewM13"
        Me.lblJewM13.Size = New System.Drawing.Size(82, 18)
        Me.lblJewM13.TabIndex = 331
        Me.lblJewM13.Text = "lblJewM13"
        '
        'lblNumD02
        '
        Me.lblNumD02.AutoSize = True
        Me.lblNumD02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD02.Location = New System.Drawing.Point(234, 247)
        Me.lblNumD02.Name = "lblNumD02"
        Me.lblNumD02.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD02.TabIndex = 332
        Me.lblNumD02.Text = "lblNumD02"
        '
        'lblNumD03
        '
        Me.lblNumD03.AutoSize = True
        Me.lblNumD03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD03.Location = New System.Drawing.Point(234, 265)
        Me.lblNumD03.Name = "lblNumD03"
        Me.lblNumD03.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD03.TabIndex = 333
        Me.lblNumD03.Text = "lblNumD03"
        '
        'lblNumD04
        '
        Me.lblNumD04.AutoSize = True
        Me.lblNumD04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD04.Location = New System.Drawing.Point(234, 303)
        Me.lblNumD04.Name = "lblNumD04"
        Me.lblNumD04.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD04.TabIndex = 334
        Me.lblNumD04.Text = "lblNumD04"
        '
        'lblNumD05
        '
        Me.lblNumD05.AutoSize = True
        Me.lblNumD05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD05.Location = New System.Drawing.Point(234, 321)
        Me.lblNumD05.Name = "lblNumD05"
        Me.lblNumD05.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD05.TabIndex = 335
        Me.lblNumD05.Text = "lblNumD05"
        '
        'lblNumD06
        '
        Me.lblNumD06.AutoSize = True
        Me.lblNumD06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD06.Location = New System.Drawing.Point(234, 339)
        Me.lblNumD06.Name = "lblNumD06"
        Me.lblNumD06.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD06.TabIndex = 336
        Me.lblNumD06.Text = "lblNumD06"
        '
        'lblNumD07
        '
        Me.lblNumD07.AutoSize = True
        Me.lblNumD07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD07.Location = New System.Drawing.Point(234, 385)
        Me.lblNumD07.Name = "lblNumD07"
        Me.lblNumD07.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD07.TabIndex = 337
        Me.lblNumD07.Text = "lblNumD07"
        '
        'lblNumD08
        '
        Me.lblNumD08.AutoSize = True
        Me.lblNumD08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD08.Location = New System.Drawing.Point(234, 406)
        Me.lblNumD08.Name = "lblNumD08"
        Me.lblNumD08.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD08.TabIndex = 338
        Me.lblNumD08.Text = "lblNumD08"
        '
        'lblNumD09
        '
        Me.lblNumD09.AutoSize = True
        Me.lblNumD09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD09.Location = New System.Drawing.Point(234, 424)
        Me.lblNumD09.Name = "lblNumD09"
        Me.lblNumD09.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD09.TabIndex = 339
        Me.lblNumD09.Text = "lblNumD09"
        '
        'lblNumD10
        '
        Me.lblNumD10.AutoSize = True
        Me.lblNumD10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD10.Location = New System.Drawing.Point(234, 469)
        Me.lblNumD10.Name = "lblNumD10"
        Me.lblNumD10.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD10.TabIndex = 340
        Me.lblNumD10.Text = "lblNumD10"
        '
        'lblNumD11
        '
        Me.lblNumD11.AutoSize = True
        Me.lblNumD11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD11.Location = New System.Drawing.Point(234, 487)
        Me.lblNumD11.Name = "lblNumD11"
        Me.lblNumD11.Size = New System.Drawing.Size(84, 18)
        Me.lblNumD11.TabIndex = 341
        Me.lblNumD11.Text = "lblNumD11"
        '
        'lblNumD12
        '
        Me.lblNumD12.AutoSize = True
        Me.lblNumD12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD12.Location = New System.Drawing.Point(234, 505)
        Me.lblNumD12.Name = "lblNumD12"
        Me.lblNumD12.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD12.TabIndex = 342
        Me.lblNumD12.Text = "lblNumD12"
        '
        'lblNumD13
        '
        Me.lblNumD13.AutoSize = True
        Me.lblNumD13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumD13.Location = New System.Drawing.Point(234, 550)
        Me.lblNumD13.Name = "lblNumD13"
        Me.lblNumD13.Size = New System.Drawing.Size(85, 18)
        Me.lblNumD13.TabIndex = 343
        Me.lblNumD13.Text = "lblNumD13"
        '
        'cmdnmdisplay
        '
        Me.cmdnmdisplay.BackColor = System.Drawing.SystemColors.Control
        Me.cmdnmdisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdnmdisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdnmdisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdnmdisplay.Location = New System.Drawing.Point(220, 11)
        Me.cmdnmdisplay.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdnmdisplay.Name = "cmdnmdisplay"
        Me.cmdnmdisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdnmdisplay.Size = New System.Drawing.Size(122, 53)
        Me.cmdnmdisplay.TabIndex = 344
        Me.cmdnmdisplay.Text = "Display Actual New Moons"
        Me.cmdnmdisplay.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(216, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(154, 58)
        Me.Label5.TabIndex = 345
        Me.Label5.Text = "Length of Month in Days"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmcurrentj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1270, 591)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdnmdisplay)
        Me.Controls.Add(Me.lblNumD13)
        Me.Controls.Add(Me.lblNumD12)
        Me.Controls.Add(Me.lblNumD11)
        Me.Controls.Add(Me.lblNumD10)
        Me.Controls.Add(Me.lblNumD09)
        Me.Controls.Add(Me.lblNumD08)
        Me.Controls.Add(Me.lblNumD07)
        Me.Controls.Add(Me.lblNumD06)
        Me.Controls.Add(Me.lblNumD05)
        Me.Controls.Add(Me.lblNumD04)
        Me.Controls.Add(Me.lblNumD03)
        Me.Controls.Add(Me.lblNumD02)
        Me.Controls.Add(Me.lblJewM13)
        Me.Controls.Add(Me.lblJewM12)
        Me.Controls.Add(Me.lblJewM11)
        Me.Controls.Add(Me.lblJewM10)
        Me.Controls.Add(Me.lblJewM09)
        Me.Controls.Add(Me.lblJewM08)
        Me.Controls.Add(Me.lblJewM07)
        Me.Controls.Add(Me.lblJewM06)
        Me.Controls.Add(Me.lblJewM05)
        Me.Controls.Add(Me.lblJewM04)
        Me.Controls.Add(Me.lblJewM03)
        Me.Controls.Add(Me.lblJewM02)
        Me.Controls.Add(Me.lblNumD01)
        Me.Controls.Add(Me.lblJewM01)
        Me.Controls.Add(Me.lblJewM00)
        Me.Controls.Add(Me.lblJewD13)
        Me.Controls.Add(Me.lblJulD01)
        Me.Controls.Add(Me.lblJewD04)
        Me.Controls.Add(Me.lblJewD03)
        Me.Controls.Add(Me.lblRefD13)
        Me.Controls.Add(Me.lblRefD12)
        Me.Controls.Add(Me.lblRefD11)
        Me.Controls.Add(Me.lblRefD10)
        Me.Controls.Add(Me.lblRefD09)
        Me.Controls.Add(Me.lblRefD08)
        Me.Controls.Add(Me.lblRefD07)
        Me.Controls.Add(Me.lblRefD06)
        Me.Controls.Add(Me.lblRefD05)
        Me.Controls.Add(Me.lblRefD04)
        Me.Controls.Add(Me.lblRefD03)
        Me.Controls.Add(Me.lblRefD02)
        Me.Controls.Add(Me.lblJulD13)
        Me.Controls.Add(Me.lblJulD12)
        Me.Controls.Add(Me.lblJulD11)
        Me.Controls.Add(Me.lblJulD10)
        Me.Controls.Add(Me.lblJulD09)
        Me.Controls.Add(Me.lblJulD08)
        Me.Controls.Add(Me.lblJulD07)
        Me.Controls.Add(Me.lblJulD06)
        Me.Controls.Add(Me.lblJulD05)
        Me.Controls.Add(Me.lblJulD04)
        Me.Controls.Add(Me.lblJulD03)
        Me.Controls.Add(Me.lblJulD02)
        Me.Controls.Add(Me.lblGregD13)
        Me.Controls.Add(Me.lblGregD12)
        Me.Controls.Add(Me.lblGregD11)
        Me.Controls.Add(Me.lblGregD10)
        Me.Controls.Add(Me.lblGregD09)
        Me.Controls.Add(Me.lblGregD08)
        Me.Controls.Add(Me.lblGregD07)
        Me.Controls.Add(Me.lblGregD06)
        Me.Controls.Add(Me.lblGregD05)
        Me.Controls.Add(Me.lblGregD04)
        Me.Controls.Add(Me.lblGregD03)
        Me.Controls.Add(Me.lblGregD02)
        Me.Controls.Add(Me.lblJewD12)
        Me.Controls.Add(Me.lblJewD11)
        Me.Controls.Add(Me.lblJewD10)
        Me.Controls.Add(Me.lblJewD09)
        Me.Controls.Add(Me.lblJewD08)
        Me.Controls.Add(Me.lblJewD07)
        Me.Controls.Add(Me.lblJewD06)
        Me.Controls.Add(Me.lblJewD05)
        Me.Controls.Add(Me.lblJewD02)
        Me.Controls.Add(Me.lblRefD01)
        Me.Controls.Add(Me.lblGregD01)
        Me.Controls.Add(Me.lblJewD01)
        Me.Controls.Add(Me.lblWeekDay13)
        Me.Controls.Add(Me.lblWeekDay12)
        Me.Controls.Add(Me.lblWeekDay11)
        Me.Controls.Add(Me.lblWeekDay10)
        Me.Controls.Add(Me.lblWeekDay09)
        Me.Controls.Add(Me.lblWeekDay08)
        Me.Controls.Add(Me.lblWeekDay07)
        Me.Controls.Add(Me.lblWeekDay06)
        Me.Controls.Add(Me.lblWeekDay05)
        Me.Controls.Add(Me.lblWeekDay04)
        Me.Controls.Add(Me.lblWeekDay03)
        Me.Controls.Add(Me.lblWeekDay02)
        Me.Controls.Add(Me.lblRefD00)
        Me.Controls.Add(Me.lblJulD00)
        Me.Controls.Add(Me.lblGregD00)
        Me.Controls.Add(Me.lblJewD00)
        Me.Controls.Add(Me.lblWeekDay01)
        Me.Controls.Add(Me.lblWeekDay00)
        Me.Controls.Add(Me.cmdquit)
        Me.Controls.Add(Me.lbllen)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lbljul)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblref)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblgreg)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbljew)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmcurrentj"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jewish Calendar for Current Year "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblRefD13 As System.Windows.Forms.Label
    Friend WithEvents lblRefD12 As System.Windows.Forms.Label
    Friend WithEvents lblRefD11 As System.Windows.Forms.Label
    Friend WithEvents lblRefD10 As System.Windows.Forms.Label
    Friend WithEvents lblRefD09 As System.Windows.Forms.Label
    Friend WithEvents lblRefD08 As System.Windows.Forms.Label
    Friend WithEvents lblRefD07 As System.Windows.Forms.Label
    Friend WithEvents lblRefD06 As System.Windows.Forms.Label
    Friend WithEvents lblRefD05 As System.Windows.Forms.Label
    Friend WithEvents lblRefD04 As System.Windows.Forms.Label
    Friend WithEvents lblRefD03 As System.Windows.Forms.Label
    Friend WithEvents lblRefD02 As System.Windows.Forms.Label
    Friend WithEvents lblJulD13 As System.Windows.Forms.Label
    Friend WithEvents lblJulD12 As System.Windows.Forms.Label
    Friend WithEvents lblJulD11 As System.Windows.Forms.Label
    Friend WithEvents lblJulD10 As System.Windows.Forms.Label
    Friend WithEvents lblJulD09 As System.Windows.Forms.Label
    Friend WithEvents lblJulD08 As System.Windows.Forms.Label
    Friend WithEvents lblJulD07 As System.Windows.Forms.Label
    Friend WithEvents lblJulD06 As System.Windows.Forms.Label
    Friend WithEvents lblJulD05 As System.Windows.Forms.Label
    Friend WithEvents lblJulD04 As System.Windows.Forms.Label
    Friend WithEvents lblJulD03 As System.Windows.Forms.Label
    Friend WithEvents lblJulD02 As System.Windows.Forms.Label
    Friend WithEvents lblGregD13 As System.Windows.Forms.Label
    Friend WithEvents lblGregD12 As System.Windows.Forms.Label
    Friend WithEvents lblGregD11 As System.Windows.Forms.Label
    Friend WithEvents lblGregD10 As System.Windows.Forms.Label
    Friend WithEvents lblGregD09 As System.Windows.Forms.Label
    Friend WithEvents lblGregD08 As System.Windows.Forms.Label
    Friend WithEvents lblGregD07 As System.Windows.Forms.Label
    Friend WithEvents lblGregD06 As System.Windows.Forms.Label
    Friend WithEvents lblGregD05 As System.Windows.Forms.Label
    Friend WithEvents lblGregD04 As System.Windows.Forms.Label
    Friend WithEvents lblGregD03 As System.Windows.Forms.Label
    Friend WithEvents lblGregD02 As System.Windows.Forms.Label
    Friend WithEvents lblJewD12 As System.Windows.Forms.Label
    Friend WithEvents lblJewD11 As System.Windows.Forms.Label
    Friend WithEvents lblJewD10 As System.Windows.Forms.Label
    Friend WithEvents lblJewD09 As System.Windows.Forms.Label
    Friend WithEvents lblJewD08 As System.Windows.Forms.Label
    Friend WithEvents lblJewD07 As System.Windows.Forms.Label
    Friend WithEvents lblJewD06 As System.Windows.Forms.Label
    Friend WithEvents lblJewD05 As System.Windows.Forms.Label
    Friend WithEvents lblJewD02 As System.Windows.Forms.Label
    Friend WithEvents lblRefD01 As System.Windows.Forms.Label
    Friend WithEvents lblGregD01 As System.Windows.Forms.Label
    Friend WithEvents lblJewD01 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay13 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay12 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay11 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay10 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay09 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay08 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay07 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay06 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay05 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay04 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay03 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay02 As System.Windows.Forms.Label
    Friend WithEvents lblRefD00 As System.Windows.Forms.Label
    Friend WithEvents lblJulD00 As System.Windows.Forms.Label
    Friend WithEvents lblGregD00 As System.Windows.Forms.Label
    Friend WithEvents lblJewD00 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay01 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay00 As System.Windows.Forms.Label
    Friend WithEvents lblJewD03 As System.Windows.Forms.Label
    Friend WithEvents lblJewD04 As System.Windows.Forms.Label
    Friend WithEvents lblJulD01 As System.Windows.Forms.Label
    Friend WithEvents lblJewD13 As System.Windows.Forms.Label
    Friend WithEvents lblJewM00 As System.Windows.Forms.Label
    Friend WithEvents lblJewM01 As System.Windows.Forms.Label
    Friend WithEvents lblNumD01 As System.Windows.Forms.Label
    Friend WithEvents lblJewM02 As System.Windows.Forms.Label
    Friend WithEvents lblJewM03 As System.Windows.Forms.Label
    Friend WithEvents lblJewM04 As System.Windows.Forms.Label
    Friend WithEvents lblJewM05 As System.Windows.Forms.Label
    Friend WithEvents lblJewM06 As System.Windows.Forms.Label
    Friend WithEvents lblJewM07 As System.Windows.Forms.Label
    Friend WithEvents lblJewM08 As System.Windows.Forms.Label
    Friend WithEvents lblJewM09 As System.Windows.Forms.Label
    Friend WithEvents lblJewM10 As System.Windows.Forms.Label
    Friend WithEvents lblJewM11 As System.Windows.Forms.Label
    Friend WithEvents lblJewM12 As System.Windows.Forms.Label
    Friend WithEvents lblJewM13 As System.Windows.Forms.Label
    Friend WithEvents lblNumD02 As System.Windows.Forms.Label
    Friend WithEvents lblNumD03 As System.Windows.Forms.Label
    Friend WithEvents lblNumD04 As System.Windows.Forms.Label
    Friend WithEvents lblNumD05 As System.Windows.Forms.Label
    Friend WithEvents lblNumD06 As System.Windows.Forms.Label
    Friend WithEvents lblNumD07 As System.Windows.Forms.Label
    Friend WithEvents lblNumD08 As System.Windows.Forms.Label
    Friend WithEvents lblNumD09 As System.Windows.Forms.Label
    Friend WithEvents lblNumD10 As System.Windows.Forms.Label
    Friend WithEvents lblNumD11 As System.Windows.Forms.Label
    Friend WithEvents lblNumD12 As System.Windows.Forms.Label
    Friend WithEvents lblNumD13 As System.Windows.Forms.Label
    Public WithEvents cmdnmdisplay As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
#End Region 
End Class
