<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmcomputed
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
	Public WithEvents cmdcurj As System.Windows.Forms.Button
	Public WithEvents cmdclose As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdcurj = New System.Windows.Forms.Button
		Me.cmdclose = New System.Windows.Forms.Button
		Me.cmdnmdisplay = New System.Windows.Forms.Button
		Me.lblRefD19 = New System.Windows.Forms.Label
		Me.lblRefD18 = New System.Windows.Forms.Label
		Me.lblRefD17 = New System.Windows.Forms.Label
		Me.lblRefD16 = New System.Windows.Forms.Label
		Me.lblRefD15 = New System.Windows.Forms.Label
		Me.lblRefD14 = New System.Windows.Forms.Label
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
		Me.lblJulD19 = New System.Windows.Forms.Label
		Me.lblJulD18 = New System.Windows.Forms.Label
		Me.lblJulD17 = New System.Windows.Forms.Label
		Me.lblJulD16 = New System.Windows.Forms.Label
		Me.lblJulD15 = New System.Windows.Forms.Label
		Me.lblJulD14 = New System.Windows.Forms.Label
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
		Me.lblGregD19 = New System.Windows.Forms.Label
		Me.lblGregD18 = New System.Windows.Forms.Label
		Me.lblGregD17 = New System.Windows.Forms.Label
		Me.lblGregD16 = New System.Windows.Forms.Label
		Me.lblGregD15 = New System.Windows.Forms.Label
		Me.lblGregD14 = New System.Windows.Forms.Label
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
		Me.lblJewD19 = New System.Windows.Forms.Label
		Me.lblJewD18 = New System.Windows.Forms.Label
		Me.lblJewD17 = New System.Windows.Forms.Label
		Me.lblJewD16 = New System.Windows.Forms.Label
		Me.lblJewD15 = New System.Windows.Forms.Label
		Me.lblJewD14 = New System.Windows.Forms.Label
		Me.lblJewD13 = New System.Windows.Forms.Label
		Me.lblJewD12 = New System.Windows.Forms.Label
		Me.lblJewD11 = New System.Windows.Forms.Label
		Me.lblJewD10 = New System.Windows.Forms.Label
		Me.lblJewD09 = New System.Windows.Forms.Label
		Me.lblJewD08 = New System.Windows.Forms.Label
		Me.lblJewD07 = New System.Windows.Forms.Label
		Me.lblJewD06 = New System.Windows.Forms.Label
		Me.lblJewD05 = New System.Windows.Forms.Label
		Me.lblJewD04 = New System.Windows.Forms.Label
		Me.lblJewD03 = New System.Windows.Forms.Label
		Me.lblJewD02 = New System.Windows.Forms.Label
		Me.lblRefD01 = New System.Windows.Forms.Label
		Me.lblJulD01 = New System.Windows.Forms.Label
		Me.lblGregD01 = New System.Windows.Forms.Label
		Me.lblJewD01 = New System.Windows.Forms.Label
		Me.lblWeekDay19 = New System.Windows.Forms.Label
		Me.lblWeekDay18 = New System.Windows.Forms.Label
		Me.lblWeekDay17 = New System.Windows.Forms.Label
		Me.lblWeekDay16 = New System.Windows.Forms.Label
		Me.lblWeekDay15 = New System.Windows.Forms.Label
		Me.lblWeekDay14 = New System.Windows.Forms.Label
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
		Me.lblHoly19 = New System.Windows.Forms.Label
		Me.lblHoly18 = New System.Windows.Forms.Label
		Me.lblHoly17 = New System.Windows.Forms.Label
		Me.lblHoly16 = New System.Windows.Forms.Label
		Me.lblHoly15 = New System.Windows.Forms.Label
		Me.lblHoly14 = New System.Windows.Forms.Label
		Me.lblHoly13 = New System.Windows.Forms.Label
		Me.lblHoly12 = New System.Windows.Forms.Label
		Me.lblHoly11 = New System.Windows.Forms.Label
		Me.lblHoly10 = New System.Windows.Forms.Label
		Me.lblHoly09 = New System.Windows.Forms.Label
		Me.lblHoly08 = New System.Windows.Forms.Label
		Me.lblHoly07 = New System.Windows.Forms.Label
		Me.lblHoly06 = New System.Windows.Forms.Label
		Me.lblHoly05 = New System.Windows.Forms.Label
		Me.lblHoly04 = New System.Windows.Forms.Label
		Me.lblHoly03 = New System.Windows.Forms.Label
		Me.lblHoly02 = New System.Windows.Forms.Label
		Me.lblRefD00 = New System.Windows.Forms.Label
		Me.lblJulD00 = New System.Windows.Forms.Label
		Me.lblGregD00 = New System.Windows.Forms.Label
		Me.lblJewD00 = New System.Windows.Forms.Label
		Me.lblWeekDay01 = New System.Windows.Forms.Label
		Me.lblWeekDay00 = New System.Windows.Forms.Label
		Me.lblHoly01 = New System.Windows.Forms.Label
		Me.lblHoly00 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.lbljul2 = New System.Windows.Forms.Label
		Me.lbllen = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.lblref = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.lbljul = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lbljew = New System.Windows.Forms.Label
		Me.lblgreg = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdcurj.BackColor = System.Drawing.SystemColors.Control
		Me.cmdcurj.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcurj.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcurj.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcurj.Location = New System.Drawing.Point(139, 12)
		Me.cmdcurj.Name = "cmdcurj"
		Me.cmdcurj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcurj.Size = New System.Drawing.Size(133, 49)
		Me.cmdcurj.TabIndex = 1
		Me.cmdcurj.Text = "Display Jewish Calendar"
		Me.cmdcurj.UseVisualStyleBackColor = False
		Me.cmdclose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdclose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdclose.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdclose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdclose.Location = New System.Drawing.Point(29, 12)
		Me.cmdclose.Name = "cmdclose"
		Me.cmdclose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdclose.Size = New System.Drawing.Size(90, 49)
		Me.cmdclose.TabIndex = 0
		Me.cmdclose.Text = "Close This Window"
		Me.cmdclose.UseVisualStyleBackColor = False
		Me.cmdnmdisplay.BackColor = System.Drawing.SystemColors.Control
		Me.cmdnmdisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdnmdisplay.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdnmdisplay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdnmdisplay.Location = New System.Drawing.Point(294, 12)
		Me.cmdnmdisplay.Name = "cmdnmdisplay"
		Me.cmdnmdisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdnmdisplay.Size = New System.Drawing.Size(123, 49)
		Me.cmdnmdisplay.TabIndex = 255
		Me.cmdnmdisplay.Text = "Display Actual New Moons"
		Me.cmdnmdisplay.UseVisualStyleBackColor = False
		Me.lblRefD19.AutoSize = True
		Me.lblRefD19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD19.Location = New System.Drawing.Point(1148, 608)
		Me.lblRefD19.Name = "lblRefD19"
		Me.lblRefD19.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD19.TabIndex = 387
		Me.lblRefD19.Text = "lblRefD19"
		Me.lblRefD18.AutoSize = True
		Me.lblRefD18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD18.Location = New System.Drawing.Point(1147, 567)
		Me.lblRefD18.Name = "lblRefD18"
		Me.lblRefD18.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD18.TabIndex = 386
		Me.lblRefD18.Text = "lblRefD18"
		Me.lblRefD17.AutoSize = True
		Me.lblRefD17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD17.Location = New System.Drawing.Point(1149, 549)
		Me.lblRefD17.Name = "lblRefD17"
		Me.lblRefD17.Size = New System.Drawing.Size(76, 18)
		Me.lblRefD17.TabIndex = 385
		Me.lblRefD17.Text = "lblRefD17"
		Me.lblRefD16.AutoSize = True
		Me.lblRefD16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD16.Location = New System.Drawing.Point(1148, 531)
		Me.lblRefD16.Name = "lblRefD16"
		Me.lblRefD16.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD16.TabIndex = 384
		Me.lblRefD16.Text = "lblRefD16"
		Me.lblRefD15.AutoSize = True
		Me.lblRefD15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD15.Location = New System.Drawing.Point(1150, 490)
		Me.lblRefD15.Name = "lblRefD15"
		Me.lblRefD15.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD15.TabIndex = 383
		Me.lblRefD15.Text = "lblRefD15"
		Me.lblRefD14.AutoSize = True
		Me.lblRefD14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD14.Location = New System.Drawing.Point(1150, 472)
		Me.lblRefD14.Name = "lblRefD14"
		Me.lblRefD14.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD14.TabIndex = 382
		Me.lblRefD14.Text = "lblRefD14"
		Me.lblRefD13.AutoSize = True
		Me.lblRefD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD13.Location = New System.Drawing.Point(1151, 454)
		Me.lblRefD13.Name = "lblRefD13"
		Me.lblRefD13.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD13.TabIndex = 381
		Me.lblRefD13.Text = "lblRefD13"
		Me.lblRefD12.AutoSize = True
		Me.lblRefD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD12.Location = New System.Drawing.Point(1148, 414)
		Me.lblRefD12.Name = "lblRefD12"
		Me.lblRefD12.Size = New System.Drawing.Size(77, 18)
		Me.lblRefD12.TabIndex = 380
		Me.lblRefD12.Text = "lblRefD12"
		Me.lblRefD11.AutoSize = True
		Me.lblRefD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD11.Location = New System.Drawing.Point(1148, 398)
		Me.lblRefD11.Name = "lblRefD11"
		Me.lblRefD11.Size = New System.Drawing.Size(76, 18)
		Me.lblRefD11.TabIndex = 379
		Me.lblRefD11.Text = "lblRefD11"
		Me.lblRefD10.AutoSize = True
		Me.lblRefD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD10.Location = New System.Drawing.Point(1148, 381)
		Me.lblRefD10.Name = "lblRefD10"
		Me.lblRefD10.Size = New System.Drawing.Size(78, 18)
		Me.lblRefD10.TabIndex = 378
		Me.lblRefD10.Text = "lblRefD10"
		Me.lblRefD09.AutoSize = True
		Me.lblRefD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD09.Location = New System.Drawing.Point(1152, 342)
		Me.lblRefD09.Name = "lblRefD09"
		Me.lblRefD09.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD09.TabIndex = 377
		Me.lblRefD09.Text = "lblRefD09"
		Me.lblRefD08.AutoSize = True
		Me.lblRefD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD08.Location = New System.Drawing.Point(1151, 324)
		Me.lblRefD08.Name = "lblRefD08"
		Me.lblRefD08.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD08.TabIndex = 376
		Me.lblRefD08.Text = "lblRefD08"
		Me.lblRefD07.AutoSize = True
		Me.lblRefD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD07.Location = New System.Drawing.Point(1150, 306)
		Me.lblRefD07.Name = "lblRefD07"
		Me.lblRefD07.Size = New System.Drawing.Size(78, 18)
		Me.lblRefD07.TabIndex = 375
		Me.lblRefD07.Text = "lblRefD07"
		Me.lblRefD06.AutoSize = True
		Me.lblRefD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD06.Location = New System.Drawing.Point(1150, 263)
		Me.lblRefD06.Name = "lblRefD06"
		Me.lblRefD06.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD06.TabIndex = 374
		Me.lblRefD06.Text = "lblRefD06"
		Me.lblRefD05.AutoSize = True
		Me.lblRefD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD05.Location = New System.Drawing.Point(1148, 245)
		Me.lblRefD05.Name = "lblRefD05"
		Me.lblRefD05.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD05.TabIndex = 373
		Me.lblRefD05.Text = "lblRefD05"
		Me.lblRefD04.AutoSize = True
		Me.lblRefD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD04.Location = New System.Drawing.Point(1150, 227)
		Me.lblRefD04.Name = "lblRefD04"
		Me.lblRefD04.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD04.TabIndex = 372
		Me.lblRefD04.Text = "lblRefD04"
		Me.lblRefD03.AutoSize = True
		Me.lblRefD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD03.Location = New System.Drawing.Point(1148, 195)
		Me.lblRefD03.Name = "lblRefD03"
		Me.lblRefD03.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD03.TabIndex = 371
		Me.lblRefD03.Text = "lblRefD03"
		Me.lblRefD02.AutoSize = True
		Me.lblRefD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD02.Location = New System.Drawing.Point(1149, 177)
		Me.lblRefD02.Name = "lblRefD02"
		Me.lblRefD02.Size = New System.Drawing.Size(79, 18)
		Me.lblRefD02.TabIndex = 370
		Me.lblRefD02.Text = "lblRefD02"
		Me.lblJulD19.AutoSize = True
		Me.lblJulD19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD19.Location = New System.Drawing.Point(956, 608)
		Me.lblJulD19.Name = "lblJulD19"
		Me.lblJulD19.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD19.TabIndex = 369
		Me.lblJulD19.Text = "lblJulD19"
		Me.lblJulD18.AutoSize = True
		Me.lblJulD18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD18.Location = New System.Drawing.Point(952, 567)
		Me.lblJulD18.Name = "lblJulD18"
		Me.lblJulD18.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD18.TabIndex = 368
		Me.lblJulD18.Text = "lblJulD18"
		Me.lblJulD17.AutoSize = True
		Me.lblJulD17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD17.Location = New System.Drawing.Point(953, 549)
		Me.lblJulD17.Name = "lblJulD17"
		Me.lblJulD17.Size = New System.Drawing.Size(73, 18)
		Me.lblJulD17.TabIndex = 367
		Me.lblJulD17.Text = "lblJulD17"
		Me.lblJulD16.AutoSize = True
		Me.lblJulD16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD16.Location = New System.Drawing.Point(953, 531)
		Me.lblJulD16.Name = "lblJulD16"
		Me.lblJulD16.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD16.TabIndex = 366
		Me.lblJulD16.Text = "lblJulD16"
		Me.lblJulD15.AutoSize = True
		Me.lblJulD15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD15.Location = New System.Drawing.Point(955, 490)
		Me.lblJulD15.Name = "lblJulD15"
		Me.lblJulD15.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD15.TabIndex = 365
		Me.lblJulD15.Text = "lblJulD15"
		Me.lblJulD14.AutoSize = True
		Me.lblJulD14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD14.Location = New System.Drawing.Point(955, 472)
		Me.lblJulD14.Name = "lblJulD14"
		Me.lblJulD14.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD14.TabIndex = 364
		Me.lblJulD14.Text = "lblJulD14"
		Me.lblJulD13.AutoSize = True
		Me.lblJulD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD13.Location = New System.Drawing.Point(955, 454)
		Me.lblJulD13.Name = "lblJulD13"
		Me.lblJulD13.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD13.TabIndex = 363
		Me.lblJulD13.Text = "lblJulD13"
		Me.lblJulD12.AutoSize = True
		Me.lblJulD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD12.Location = New System.Drawing.Point(955, 414)
		Me.lblJulD12.Name = "lblJulD12"
		Me.lblJulD12.Size = New System.Drawing.Size(74, 18)
		Me.lblJulD12.TabIndex = 362
		Me.lblJulD12.Text = "lblJulD12"
		Me.lblJulD11.AutoSize = True
		Me.lblJulD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD11.Location = New System.Drawing.Point(954, 396)
		Me.lblJulD11.Name = "lblJulD11"
		Me.lblJulD11.Size = New System.Drawing.Size(73, 18)
		Me.lblJulD11.TabIndex = 361
		Me.lblJulD11.Text = "lblJulD11"
		Me.lblJulD10.AutoSize = True
		Me.lblJulD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD10.Location = New System.Drawing.Point(956, 380)
		Me.lblJulD10.Name = "lblJulD10"
		Me.lblJulD10.Size = New System.Drawing.Size(75, 18)
		Me.lblJulD10.TabIndex = 360
		Me.lblJulD10.Text = "lblJulD10"
		Me.lblJulD09.AutoSize = True
		Me.lblJulD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD09.Location = New System.Drawing.Point(956, 342)
		Me.lblJulD09.Name = "lblJulD09"
		Me.lblJulD09.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD09.TabIndex = 359
		Me.lblJulD09.Text = "lblJulD09"
		Me.lblJulD08.AutoSize = True
		Me.lblJulD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD08.Location = New System.Drawing.Point(954, 324)
		Me.lblJulD08.Name = "lblJulD08"
		Me.lblJulD08.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD08.TabIndex = 358
		Me.lblJulD08.Text = "lblJulD08"
		Me.lblJulD07.AutoSize = True
		Me.lblJulD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD07.Location = New System.Drawing.Point(955, 306)
		Me.lblJulD07.Name = "lblJulD07"
		Me.lblJulD07.Size = New System.Drawing.Size(75, 18)
		Me.lblJulD07.TabIndex = 357
		Me.lblJulD07.Text = "lblJulD07"
		Me.lblJulD06.AutoSize = True
		Me.lblJulD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD06.Location = New System.Drawing.Point(956, 263)
		Me.lblJulD06.Name = "lblJulD06"
		Me.lblJulD06.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD06.TabIndex = 356
		Me.lblJulD06.Text = "lblJulD06"
		Me.lblJulD05.AutoSize = True
		Me.lblJulD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD05.Location = New System.Drawing.Point(956, 245)
		Me.lblJulD05.Name = "lblJulD05"
		Me.lblJulD05.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD05.TabIndex = 355
		Me.lblJulD05.Text = "lblJulD05"
		Me.lblJulD04.AutoSize = True
		Me.lblJulD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD04.Location = New System.Drawing.Point(957, 227)
		Me.lblJulD04.Name = "lblJulD04"
		Me.lblJulD04.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD04.TabIndex = 354
		Me.lblJulD04.Text = "lblJulD04"
		Me.lblJulD03.AutoSize = True
		Me.lblJulD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD03.Location = New System.Drawing.Point(955, 195)
		Me.lblJulD03.Name = "lblJulD03"
		Me.lblJulD03.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD03.TabIndex = 353
		Me.lblJulD03.Text = "lblJulD03"
		Me.lblJulD02.AutoSize = True
		Me.lblJulD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD02.Location = New System.Drawing.Point(955, 177)
		Me.lblJulD02.Name = "lblJulD02"
		Me.lblJulD02.Size = New System.Drawing.Size(76, 18)
		Me.lblJulD02.TabIndex = 352
		Me.lblJulD02.Text = "lblJulD02"
		Me.lblGregD19.AutoSize = True
		Me.lblGregD19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD19.Location = New System.Drawing.Point(735, 608)
		Me.lblGregD19.Name = "lblGregD19"
		Me.lblGregD19.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD19.TabIndex = 351
		Me.lblGregD19.Text = "lblGregD19"
		Me.lblGregD18.AutoSize = True
		Me.lblGregD18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD18.Location = New System.Drawing.Point(731, 567)
		Me.lblGregD18.Name = "lblGregD18"
		Me.lblGregD18.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD18.TabIndex = 350
		Me.lblGregD18.Text = "lblGregD18"
		Me.lblGregD17.AutoSize = True
		Me.lblGregD17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD17.Location = New System.Drawing.Point(731, 549)
		Me.lblGregD17.Name = "lblGregD17"
		Me.lblGregD17.Size = New System.Drawing.Size(87, 18)
		Me.lblGregD17.TabIndex = 349
		Me.lblGregD17.Text = "lblGregD17"
		Me.lblGregD16.AutoSize = True
		Me.lblGregD16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD16.Location = New System.Drawing.Point(731, 531)
		Me.lblGregD16.Name = "lblGregD16"
		Me.lblGregD16.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD16.TabIndex = 348
		Me.lblGregD16.Text = "lblGregD16"
		Me.lblGregD15.AutoSize = True
		Me.lblGregD15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD15.Location = New System.Drawing.Point(733, 490)
		Me.lblGregD15.Name = "lblGregD15"
		Me.lblGregD15.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD15.TabIndex = 347
		Me.lblGregD15.Text = "lblGregD15"
		Me.lblGregD14.AutoSize = True
		Me.lblGregD14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD14.Location = New System.Drawing.Point(733, 472)
		Me.lblGregD14.Name = "lblGregD14"
		Me.lblGregD14.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD14.TabIndex = 346
		Me.lblGregD14.Text = "lblGregD14"
		Me.lblGregD13.AutoSize = True
		Me.lblGregD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD13.Location = New System.Drawing.Point(733, 454)
		Me.lblGregD13.Name = "lblGregD13"
		Me.lblGregD13.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD13.TabIndex = 345
		Me.lblGregD13.Text = "lblGregD13"
		Me.lblGregD12.AutoSize = True
		Me.lblGregD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD12.Location = New System.Drawing.Point(734, 414)
		Me.lblGregD12.Name = "lblGregD12"
		Me.lblGregD12.Size = New System.Drawing.Size(88, 18)
		Me.lblGregD12.TabIndex = 344
		Me.lblGregD12.Text = "lblGregD12"
		Me.lblGregD11.AutoSize = True
		Me.lblGregD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD11.Location = New System.Drawing.Point(733, 396)
		Me.lblGregD11.Name = "lblGregD11"
		Me.lblGregD11.Size = New System.Drawing.Size(87, 18)
		Me.lblGregD11.TabIndex = 343
		Me.lblGregD11.Text = "lblGregD11"
		Me.lblGregD10.AutoSize = True
		Me.lblGregD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD10.Location = New System.Drawing.Point(734, 380)
		Me.lblGregD10.Name = "lblGregD10"
		Me.lblGregD10.Size = New System.Drawing.Size(89, 18)
		Me.lblGregD10.TabIndex = 342
		Me.lblGregD10.Text = "lblGregD10"
		Me.lblGregD09.AutoSize = True
		Me.lblGregD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD09.Location = New System.Drawing.Point(734, 342)
		Me.lblGregD09.Name = "lblGregD09"
		Me.lblGregD09.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD09.TabIndex = 341
		Me.lblGregD09.Text = "lblGregD09"
		Me.lblGregD08.AutoSize = True
		Me.lblGregD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD08.Location = New System.Drawing.Point(734, 324)
		Me.lblGregD08.Name = "lblGregD08"
		Me.lblGregD08.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD08.TabIndex = 340
		Me.lblGregD08.Text = "lblGregD08"
		Me.lblGregD07.AutoSize = True
		Me.lblGregD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD07.Location = New System.Drawing.Point(735, 306)
		Me.lblGregD07.Name = "lblGregD07"
		Me.lblGregD07.Size = New System.Drawing.Size(89, 18)
		Me.lblGregD07.TabIndex = 339
		Me.lblGregD07.Text = "lblGregD07"
		Me.lblGregD06.AutoSize = True
		Me.lblGregD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD06.Location = New System.Drawing.Point(736, 263)
		Me.lblGregD06.Name = "lblGregD06"
		Me.lblGregD06.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD06.TabIndex = 338
		Me.lblGregD06.Text = "lblGregD06"
		Me.lblGregD05.AutoSize = True
		Me.lblGregD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD05.Location = New System.Drawing.Point(735, 245)
		Me.lblGregD05.Name = "lblGregD05"
		Me.lblGregD05.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD05.TabIndex = 337
		Me.lblGregD05.Text = "lblGregD05"
		Me.lblGregD04.AutoSize = True
		Me.lblGregD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD04.Location = New System.Drawing.Point(736, 227)
		Me.lblGregD04.Name = "lblGregD04"
		Me.lblGregD04.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD04.TabIndex = 336
		Me.lblGregD04.Text = "lblGregD04"
		Me.lblGregD03.AutoSize = True
		Me.lblGregD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD03.Location = New System.Drawing.Point(733, 195)
		Me.lblGregD03.Name = "lblGregD03"
		Me.lblGregD03.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD03.TabIndex = 335
		Me.lblGregD03.Text = "lblGregD03"
		Me.lblGregD02.AutoSize = True
		Me.lblGregD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD02.Location = New System.Drawing.Point(734, 177)
		Me.lblGregD02.Name = "lblGregD02"
		Me.lblGregD02.Size = New System.Drawing.Size(90, 18)
		Me.lblGregD02.TabIndex = 334
		Me.lblGregD02.Text = "lblGregD02"
		Me.lblJewD19.AutoSize = True
		Me.lblJewD19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD19.Location = New System.Drawing.Point(557, 608)
		Me.lblJewD19.Name = "lblJewD19"
		Me.lblJewD19.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD19.TabIndex = 333
		Me.lblJewD19.Text = "lblJewD19"
		Me.lblJewD18.AutoSize = True
		Me.lblJewD18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD18.Location = New System.Drawing.Point(557, 567)
		Me.lblJewD18.Name = "lblJewD18"
		Me.lblJewD18.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD18.TabIndex = 332
		Me.lblJewD18.Text = "lblJewD18"
		Me.lblJewD17.AutoSize = True
		Me.lblJewD17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD17.Location = New System.Drawing.Point(557, 549)
		Me.lblJewD17.Name = "lblJewD17"
		Me.lblJewD17.Size = New System.Drawing.Size(80, 18)
		Me.lblJewD17.TabIndex = 331
		Me.lblJewD17.Text = "lblJewD17"
		Me.lblJewD16.AutoSize = True
		Me.lblJewD16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD16.Location = New System.Drawing.Point(556, 531)
		Me.lblJewD16.Name = "lblJewD16"
		Me.lblJewD16.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD16.TabIndex = 330
		Me.lblJewD16.Text = "lblJewD16"
		Me.lblJewD15.AutoSize = True
		Me.lblJewD15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD15.Location = New System.Drawing.Point(558, 490)
		Me.lblJewD15.Name = "lblJewD15"
		Me.lblJewD15.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD15.TabIndex = 329
		Me.lblJewD15.Text = "lblJewD15"
		Me.lblJewD14.AutoSize = True
		Me.lblJewD14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD14.Location = New System.Drawing.Point(558, 472)
		Me.lblJewD14.Name = "lblJewD14"
		Me.lblJewD14.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD14.TabIndex = 328
		Me.lblJewD14.Text = "lblJewD14"
		Me.lblJewD13.AutoSize = True
		Me.lblJewD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD13.Location = New System.Drawing.Point(558, 454)
		Me.lblJewD13.Name = "lblJewD13"
		Me.lblJewD13.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD13.TabIndex = 327
		Me.lblJewD13.Text = "lblJewD13"
		Me.lblJewD12.AutoSize = True
		Me.lblJewD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD12.Location = New System.Drawing.Point(557, 414)
		Me.lblJewD12.Name = "lblJewD12"
		Me.lblJewD12.Size = New System.Drawing.Size(81, 18)
		Me.lblJewD12.TabIndex = 326
		Me.lblJewD12.Text = "lblJewD12"
		Me.lblJewD11.AutoSize = True
		Me.lblJewD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD11.Location = New System.Drawing.Point(555, 398)
		Me.lblJewD11.Name = "lblJewD11"
		Me.lblJewD11.Size = New System.Drawing.Size(80, 18)
		Me.lblJewD11.TabIndex = 325
		Me.lblJewD11.Text = "lblJewD11"
		Me.lblJewD10.AutoSize = True
		Me.lblJewD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD10.Location = New System.Drawing.Point(556, 380)
		Me.lblJewD10.Name = "lblJewD10"
		Me.lblJewD10.Size = New System.Drawing.Size(82, 18)
		Me.lblJewD10.TabIndex = 324
		Me.lblJewD10.Text = "lblJewD10"
		Me.lblJewD09.AutoSize = True
		Me.lblJewD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD09.Location = New System.Drawing.Point(557, 342)
		Me.lblJewD09.Name = "lblJewD09"
		Me.lblJewD09.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD09.TabIndex = 323
		Me.lblJewD09.Text = "lblJewD09"
		Me.lblJewD08.AutoSize = True
		Me.lblJewD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD08.Location = New System.Drawing.Point(557, 324)
		Me.lblJewD08.Name = "lblJewD08"
		Me.lblJewD08.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD08.TabIndex = 322
		Me.lblJewD08.Text = "lblJewD08"
		Me.lblJewD07.AutoSize = True
		Me.lblJewD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD07.Location = New System.Drawing.Point(556, 306)
		Me.lblJewD07.Name = "lblJewD07"
		Me.lblJewD07.Size = New System.Drawing.Size(82, 18)
		Me.lblJewD07.TabIndex = 321
		Me.lblJewD07.Text = "lblJewD07"
		Me.lblJewD06.AutoSize = True
		Me.lblJewD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD06.Location = New System.Drawing.Point(558, 263)
		Me.lblJewD06.Name = "lblJewD06"
		Me.lblJewD06.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD06.TabIndex = 320
		Me.lblJewD06.Text = "lblJewD06"
		Me.lblJewD05.AutoSize = True
		Me.lblJewD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD05.Location = New System.Drawing.Point(558, 245)
		Me.lblJewD05.Name = "lblJewD05"
		Me.lblJewD05.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD05.TabIndex = 319
		Me.lblJewD05.Text = "lblJewD05"
		Me.lblJewD04.AutoSize = True
		Me.lblJewD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD04.Location = New System.Drawing.Point(558, 227)
		Me.lblJewD04.Name = "lblJewD04"
		Me.lblJewD04.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD04.TabIndex = 318
		Me.lblJewD04.Text = "lblJewD04"
		Me.lblJewD03.AutoSize = True
		Me.lblJewD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD03.Location = New System.Drawing.Point(555, 195)
		Me.lblJewD03.Name = "lblJewD03"
		Me.lblJewD03.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD03.TabIndex = 317
		Me.lblJewD03.Text = "lblJewD03"
		Me.lblJewD02.AutoSize = True
		Me.lblJewD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD02.Location = New System.Drawing.Point(556, 177)
		Me.lblJewD02.Name = "lblJewD02"
		Me.lblJewD02.Size = New System.Drawing.Size(83, 18)
		Me.lblJewD02.TabIndex = 316
		Me.lblJewD02.Text = "lblJewD02"
		Me.lblRefD01.AutoSize = True
		Me.lblRefD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD01.Location = New System.Drawing.Point(1146, 160)
		Me.lblRefD01.Name = "lblRefD01"
		Me.lblRefD01.Size = New System.Drawing.Size(78, 18)
		Me.lblRefD01.TabIndex = 280
		Me.lblRefD01.Text = "lblRefD01"
		Me.lblJulD01.AutoSize = True
		Me.lblJulD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD01.Location = New System.Drawing.Point(954, 160)
		Me.lblJulD01.Name = "lblJulD01"
		Me.lblJulD01.Size = New System.Drawing.Size(75, 18)
		Me.lblJulD01.TabIndex = 278
		Me.lblJulD01.Text = "lblJulD01"
		Me.lblGregD01.AutoSize = True
		Me.lblGregD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD01.Location = New System.Drawing.Point(732, 160)
		Me.lblGregD01.Name = "lblGregD01"
		Me.lblGregD01.Size = New System.Drawing.Size(89, 18)
		Me.lblGregD01.TabIndex = 277
		Me.lblGregD01.Text = "lblGregD01"
		Me.lblJewD01.AutoSize = True
		Me.lblJewD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD01.Location = New System.Drawing.Point(555, 160)
		Me.lblJewD01.Name = "lblJewD01"
		Me.lblJewD01.Size = New System.Drawing.Size(82, 18)
		Me.lblJewD01.TabIndex = 276
		Me.lblJewD01.Text = "lblJewD01"
		Me.lblWeekDay19.AutoSize = True
		Me.lblWeekDay19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay19.Location = New System.Drawing.Point(392, 608)
		Me.lblWeekDay19.Name = "lblWeekDay19"
		Me.lblWeekDay19.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay19.TabIndex = 315
		Me.lblWeekDay19.Text = "lblWeekDay19"
		Me.lblWeekDay18.AutoSize = True
		Me.lblWeekDay18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay18.Location = New System.Drawing.Point(395, 567)
		Me.lblWeekDay18.Name = "lblWeekDay18"
		Me.lblWeekDay18.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay18.TabIndex = 314
		Me.lblWeekDay18.Text = "lblWeekDay18"
		Me.lblWeekDay17.AutoSize = True
		Me.lblWeekDay17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay17.Location = New System.Drawing.Point(396, 549)
		Me.lblWeekDay17.Name = "lblWeekDay17"
		Me.lblWeekDay17.Size = New System.Drawing.Size(109, 18)
		Me.lblWeekDay17.TabIndex = 313
		Me.lblWeekDay17.Text = "lblWeekDay17"
		Me.lblWeekDay16.AutoSize = True
		Me.lblWeekDay16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay16.Location = New System.Drawing.Point(395, 531)
		Me.lblWeekDay16.Name = "lblWeekDay16"
		Me.lblWeekDay16.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay16.TabIndex = 312
		Me.lblWeekDay16.Text = "lblWeekDay16"
		Me.lblWeekDay15.AutoSize = True
		Me.lblWeekDay15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay15.Location = New System.Drawing.Point(395, 490)
		Me.lblWeekDay15.Name = "lblWeekDay15"
		Me.lblWeekDay15.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay15.TabIndex = 311
		Me.lblWeekDay15.Text = "lblWeekDay15"
		Me.lblWeekDay14.AutoSize = True
		Me.lblWeekDay14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay14.Location = New System.Drawing.Point(395, 472)
		Me.lblWeekDay14.Name = "lblWeekDay14"
		Me.lblWeekDay14.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay14.TabIndex = 310
		Me.lblWeekDay14.Text = "lblWeekDay14"
		Me.lblWeekDay13.AutoSize = True
		Me.lblWeekDay13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay13.Location = New System.Drawing.Point(395, 454)
		Me.lblWeekDay13.Name = "lblWeekDay13"
		Me.lblWeekDay13.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay13.TabIndex = 309
		Me.lblWeekDay13.Text = "lblWeekDay13"
		Me.lblWeekDay12.AutoSize = True
		Me.lblWeekDay12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay12.Location = New System.Drawing.Point(395, 414)
		Me.lblWeekDay12.Name = "lblWeekDay12"
		Me.lblWeekDay12.Size = New System.Drawing.Size(110, 18)
		Me.lblWeekDay12.TabIndex = 308
		Me.lblWeekDay12.Text = "lblWeekDay12"
		Me.lblWeekDay11.AutoSize = True
		Me.lblWeekDay11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay11.Location = New System.Drawing.Point(395, 396)
		Me.lblWeekDay11.Name = "lblWeekDay11"
		Me.lblWeekDay11.Size = New System.Drawing.Size(109, 18)
		Me.lblWeekDay11.TabIndex = 307
		Me.lblWeekDay11.Text = "lblWeekDay11"
		Me.lblWeekDay10.AutoSize = True
		Me.lblWeekDay10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay10.Location = New System.Drawing.Point(394, 380)
		Me.lblWeekDay10.Name = "lblWeekDay10"
		Me.lblWeekDay10.Size = New System.Drawing.Size(111, 18)
		Me.lblWeekDay10.TabIndex = 306
		Me.lblWeekDay10.Text = "lblWeekDay10"
		Me.lblWeekDay09.AutoSize = True
		Me.lblWeekDay09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay09.Location = New System.Drawing.Point(390, 342)
		Me.lblWeekDay09.Name = "lblWeekDay09"
		Me.lblWeekDay09.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay09.TabIndex = 305
		Me.lblWeekDay09.Text = "lblWeekDay09"
		Me.lblWeekDay08.AutoSize = True
		Me.lblWeekDay08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay08.Location = New System.Drawing.Point(391, 324)
		Me.lblWeekDay08.Name = "lblWeekDay08"
		Me.lblWeekDay08.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay08.TabIndex = 304
		Me.lblWeekDay08.Text = "lblWeekDay08"
		Me.lblWeekDay07.AutoSize = True
		Me.lblWeekDay07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay07.Location = New System.Drawing.Point(391, 306)
		Me.lblWeekDay07.Name = "lblWeekDay07"
		Me.lblWeekDay07.Size = New System.Drawing.Size(111, 18)
		Me.lblWeekDay07.TabIndex = 303
		Me.lblWeekDay07.Text = "lblWeekDay07"
		Me.lblWeekDay06.AutoSize = True
		Me.lblWeekDay06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay06.Location = New System.Drawing.Point(392, 263)
		Me.lblWeekDay06.Name = "lblWeekDay06"
		Me.lblWeekDay06.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay06.TabIndex = 302
		Me.lblWeekDay06.Text = "lblWeekDay06"
		Me.lblWeekDay05.AutoSize = True
		Me.lblWeekDay05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay05.Location = New System.Drawing.Point(391, 245)
		Me.lblWeekDay05.Name = "lblWeekDay05"
		Me.lblWeekDay05.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay05.TabIndex = 301
		Me.lblWeekDay05.Text = "lblWeekDay05"
		Me.lblWeekDay04.AutoSize = True
		Me.lblWeekDay04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay04.Location = New System.Drawing.Point(392, 227)
		Me.lblWeekDay04.Name = "lblWeekDay04"
		Me.lblWeekDay04.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay04.TabIndex = 300
		Me.lblWeekDay04.Text = "lblWeekDay04"
		Me.lblWeekDay03.AutoSize = True
		Me.lblWeekDay03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay03.Location = New System.Drawing.Point(390, 195)
		Me.lblWeekDay03.Name = "lblWeekDay03"
		Me.lblWeekDay03.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay03.TabIndex = 299
		Me.lblWeekDay03.Text = "lblWeekDay03"
		Me.lblWeekDay02.AutoSize = True
		Me.lblWeekDay02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay02.Location = New System.Drawing.Point(390, 177)
		Me.lblWeekDay02.Name = "lblWeekDay02"
		Me.lblWeekDay02.Size = New System.Drawing.Size(112, 18)
		Me.lblWeekDay02.TabIndex = 298
		Me.lblWeekDay02.Text = "lblWeekDay02"
		Me.lblHoly19.AutoSize = True
		Me.lblHoly19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly19.Location = New System.Drawing.Point(40, 608)
		Me.lblHoly19.Name = "lblHoly19"
		Me.lblHoly19.Size = New System.Drawing.Size(269, 18)
		Me.lblHoly19.TabIndex = 297
		Me.lblHoly19.Text = "Jewish Date for Next Rosh Hashanah"
		Me.lblHoly18.AutoSize = True
		Me.lblHoly18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly18.Location = New System.Drawing.Point(36, 567)
		Me.lblHoly18.Name = "lblHoly18"
		Me.lblHoly18.Size = New System.Drawing.Size(214, 18)
		Me.lblHoly18.TabIndex = 296
		Me.lblHoly18.Text = "Ab 9 (Destruction of Temple)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.lblHoly17.AutoSize = True
		Me.lblHoly17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly17.Location = New System.Drawing.Point(36, 549)
		Me.lblHoly17.Name = "lblHoly17"
		Me.lblHoly17.Size = New System.Drawing.Size(306, 18)
		Me.lblHoly17.TabIndex = 295
		Me.lblHoly17.Text = "Pentecost (49 days from Modern Easter)+"
		Me.lblHoly16.AutoSize = True
		Me.lblHoly16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly16.Location = New System.Drawing.Point(36, 531)
		Me.lblHoly16.Name = "lblHoly16"
		Me.lblHoly16.Size = New System.Drawing.Size(131, 18)
		Me.lblHoly16.TabIndex = 294
		Me.lblHoly16.Text = "Biblical Pentecost"
		Me.lblHoly15.AutoSize = True
		Me.lblHoly15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly15.Location = New System.Drawing.Point(38, 490)
		Me.lblHoly15.Name = "lblHoly15"
		Me.lblHoly15.Size = New System.Drawing.Size(312, 18)
		Me.lblHoly15.TabIndex = 293
		Me.lblHoly15.Text = "Shavouth [50 days from modern Passover]"
		Me.lblHoly14.AutoSize = True
		Me.lblHoly14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly14.Location = New System.Drawing.Point(38, 472)
		Me.lblHoly14.Name = "lblHoly14"
		Me.lblHoly14.Size = New System.Drawing.Size(248, 18)
		Me.lblHoly14.TabIndex = 292
		Me.lblHoly14.Text = "Israel's Anniversary (Gregorian)+"
		Me.lblHoly13.AutoSize = True
		Me.lblHoly13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly13.Location = New System.Drawing.Point(38, 454)
		Me.lblHoly13.Name = "lblHoly13"
		Me.lblHoly13.Size = New System.Drawing.Size(271, 18)
		Me.lblHoly13.TabIndex = 291
		Me.lblHoly13.Text = "Israel's Anniversary Jewish (Iyar 5)*"
		Me.lblHoly12.AutoSize = True
		Me.lblHoly12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly12.Location = New System.Drawing.Point(40, 414)
		Me.lblHoly12.Name = "lblHoly12"
		Me.lblHoly12.Size = New System.Drawing.Size(128, 18)
		Me.lblHoly12.TabIndex = 290
		Me.lblHoly12.Text = "Modern Easter +"
		Me.lblHoly11.AutoSize = True
		Me.lblHoly11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly11.Location = New System.Drawing.Point(40, 399)
		Me.lblHoly11.Name = "lblHoly11"
		Me.lblHoly11.Size = New System.Drawing.Size(108, 18)
		Me.lblHoly11.TabIndex = 289
		Me.lblHoly11.Text = "Biblical Easter"
		Me.lblHoly10.AutoSize = True
		Me.lblHoly10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly10.Location = New System.Drawing.Point(40, 381)
		Me.lblHoly10.Name = "lblHoly10"
		Me.lblHoly10.Size = New System.Drawing.Size(196, 18)
		Me.lblHoly10.TabIndex = 288
		Me.lblHoly10.Text = "Modern Passover (Jewish)"
		Me.lblHoly09.AutoSize = True
		Me.lblHoly09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly09.Location = New System.Drawing.Point(39, 342)
		Me.lblHoly09.Name = "lblHoly09"
		Me.lblHoly09.Size = New System.Drawing.Size(126, 18)
		Me.lblHoly09.TabIndex = 287
		Me.lblHoly09.Text = "Biblical Passover"
		Me.lblHoly08.AutoSize = True
		Me.lblHoly08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly08.Location = New System.Drawing.Point(39, 324)
		Me.lblHoly08.Name = "lblHoly08"
		Me.lblHoly08.Size = New System.Drawing.Size(70, 18)
		Me.lblHoly08.TabIndex = 286
		Me.lblHoly08.Text = "Nisan 1+"
		Me.lblHoly07.AutoSize = True
		Me.lblHoly07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly07.Location = New System.Drawing.Point(39, 306)
		Me.lblHoly07.Name = "lblHoly07"
		Me.lblHoly07.Size = New System.Drawing.Size(154, 18)
		Me.lblHoly07.TabIndex = 285
		Me.lblHoly07.Text = "Purim (Esther 9:21) "
		Me.lblHoly06.AutoSize = True
		Me.lblHoly06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly06.Location = New System.Drawing.Point(40, 263)
		Me.lblHoly06.Name = "lblHoly06"
		Me.lblHoly06.Size = New System.Drawing.Size(214, 18)
		Me.lblHoly06.TabIndex = 284
		Me.lblHoly06.Text = "New Years Day (Gregorian)+"
		Me.lblHoly05.AutoSize = True
		Me.lblHoly05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly05.Location = New System.Drawing.Point(40, 245)
		Me.lblHoly05.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly05.Name = "lblHoly05"
		Me.lblHoly05.Size = New System.Drawing.Size(90, 18)
		Me.lblHoly05.TabIndex = 283
		Me.lblHoly05.Text = "Christmas+"
		Me.lblHoly04.AutoSize = True
		Me.lblHoly04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly04.Location = New System.Drawing.Point(40, 227)
		Me.lblHoly04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly04.Name = "lblHoly04"
		Me.lblHoly04.Size = New System.Drawing.Size(299, 18)
		Me.lblHoly04.TabIndex = 282
		Me.lblHoly04.Text = "Hanukah (Lights) [Kislev 25]  (Jn. 10:22)"
		Me.lblHoly03.AutoSize = True
		Me.lblHoly03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly03.Location = New System.Drawing.Point(38, 195)
		Me.lblHoly03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly03.Name = "lblHoly03"
		Me.lblHoly03.Size = New System.Drawing.Size(165, 18)
		Me.lblHoly03.TabIndex = 281
		Me.lblHoly03.Text = "Succoth (Tabernacles)"
		Me.lblHoly02.AutoSize = True
		Me.lblHoly02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly02.Location = New System.Drawing.Point(38, 177)
		Me.lblHoly02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly02.Name = "lblHoly02"
		Me.lblHoly02.Size = New System.Drawing.Size(189, 18)
		Me.lblHoly02.TabIndex = 279
		Me.lblHoly02.Text = "Yom Kippur (Atonement)"
		Me.lblRefD00.AutoSize = True
		Me.lblRefD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRefD00.Location = New System.Drawing.Point(1145, 126)
		Me.lblRefD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblRefD00.Name = "lblRefD00"
		Me.lblRefD00.Size = New System.Drawing.Size(160, 23)
		Me.lblRefD00.TabIndex = 273
		Me.lblRefD00.Text = "Reference Date"
		Me.lblJulD00.AutoSize = True
		Me.lblJulD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJulD00.Location = New System.Drawing.Point(952, 126)
		Me.lblJulD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblJulD00.Name = "lblJulD00"
		Me.lblJulD00.Size = New System.Drawing.Size(123, 23)
		Me.lblJulD00.TabIndex = 272
		Me.lblJulD00.Text = "Julian Date"
		Me.lblGregD00.AutoSize = True
		Me.lblGregD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGregD00.Location = New System.Drawing.Point(732, 126)
		Me.lblGregD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblGregD00.Name = "lblGregD00"
		Me.lblGregD00.Size = New System.Drawing.Size(161, 23)
		Me.lblGregD00.TabIndex = 271
		Me.lblGregD00.Text = "Gregorian Date"
		Me.lblJewD00.AutoSize = True
		Me.lblJewD00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblJewD00.Location = New System.Drawing.Point(552, 126)
		Me.lblJewD00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblJewD00.Name = "lblJewD00"
		Me.lblJewD00.Size = New System.Drawing.Size(129, 23)
		Me.lblJewD00.TabIndex = 269
		Me.lblJewD00.Text = "Jewish Date"
		Me.lblWeekDay01.AutoSize = True
		Me.lblWeekDay01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay01.Location = New System.Drawing.Point(391, 160)
		Me.lblWeekDay01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblWeekDay01.Name = "lblWeekDay01"
		Me.lblWeekDay01.Size = New System.Drawing.Size(111, 18)
		Me.lblWeekDay01.TabIndex = 275
		Me.lblWeekDay01.Text = "lblWeekDay01"
		Me.lblWeekDay00.AutoSize = True
		Me.lblWeekDay00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeekDay00.Location = New System.Drawing.Point(389, 126)
		Me.lblWeekDay00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblWeekDay00.Name = "lblWeekDay00"
		Me.lblWeekDay00.Size = New System.Drawing.Size(103, 23)
		Me.lblWeekDay00.TabIndex = 268
		Me.lblWeekDay00.Text = "WeekDay"
		Me.lblHoly01.AutoSize = True
		Me.lblHoly01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly01.Location = New System.Drawing.Point(38, 160)
		Me.lblHoly01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly01.Name = "lblHoly01"
		Me.lblHoly01.Size = New System.Drawing.Size(117, 18)
		Me.lblHoly01.TabIndex = 274
		Me.lblHoly01.Text = "Rosh Hashanah"
		Me.lblHoly00.AutoSize = True
		Me.lblHoly00.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHoly00.Location = New System.Drawing.Point(37, 126)
		Me.lblHoly00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblHoly00.Name = "lblHoly00"
		Me.lblHoly00.Size = New System.Drawing.Size(100, 23)
		Me.lblHoly00.TabIndex = 267
		Me.lblHoly00.Text = "Holy Day"
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(914, 18)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(418, 19)
		Me.Label6.TabIndex = 270
		Me.Label6.Text = "* Non-Biblcal Modern Holy Days       + Given for Reference Only"
		Me.lbljul2.BackColor = System.Drawing.SystemColors.Control
		Me.lbljul2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbljul2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbljul2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbljul2.Location = New System.Drawing.Point(38, 96)
		Me.lbljul2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbljul2.Name = "lbljul2"
		Me.lbljul2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbljul2.Size = New System.Drawing.Size(225, 19)
		Me.lbljul2.TabIndex = 264
		Me.lbljul2.Text = "lbljul2"
		Me.lbllen.BackColor = System.Drawing.SystemColors.Control
		Me.lbllen.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbllen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbllen.Location = New System.Drawing.Point(731, 96)
		Me.lbllen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbllen.Name = "lbllen"
		Me.lbllen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllen.Size = New System.Drawing.Size(471, 19)
		Me.lbllen.TabIndex = 266
		Me.lbllen.Text = "lbllen"
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(551, 18)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(304, 19)
		Me.Label5.TabIndex = 265
		Me.Label5.Text = "{Reference Date = Julian Date - 2432685}"
		Me.lblref.BackColor = System.Drawing.SystemColors.Control
		Me.lblref.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblref.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblref.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblref.Location = New System.Drawing.Point(518, 96)
		Me.lblref.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblref.Name = "lblref"
		Me.lblref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblref.Size = New System.Drawing.Size(161, 19)
		Me.lblref.TabIndex = 263
		Me.lblref.Text = "lblref"
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(392, 96)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(129, 19)
		Me.Label4.TabIndex = 262
		Me.Label4.Text = "Reference Date:"
		Me.lbljul.BackColor = System.Drawing.SystemColors.Control
		Me.lbljul.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbljul.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbljul.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbljul.Location = New System.Drawing.Point(136, 75)
		Me.lbljul.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbljul.Name = "lbljul"
		Me.lbljul.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbljul.Size = New System.Drawing.Size(193, 19)
		Me.lbljul.TabIndex = 261
		Me.lbljul.Text = "lbljul"
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(38, 75)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(90, 19)
		Me.Label3.TabIndex = 260
		Me.Label3.Text = "Julian Date:"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(389, 75)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(101, 19)
		Me.Label2.TabIndex = 258
		Me.Label2.Text = "Jewish Date:"
		Me.lbljew.BackColor = System.Drawing.SystemColors.Control
		Me.lbljew.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbljew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbljew.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbljew.Location = New System.Drawing.Point(518, 75)
		Me.lbljew.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbljew.Name = "lbljew"
		Me.lbljew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbljew.Size = New System.Drawing.Size(151, 19)
		Me.lbljew.TabIndex = 259
		Me.lbljew.Text = "Jewish"
		Me.lblgreg.BackColor = System.Drawing.SystemColors.Control
		Me.lblgreg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblgreg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblgreg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblgreg.Location = New System.Drawing.Point(857, 77)
		Me.lblgreg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblgreg.Name = "lblgreg"
		Me.lblgreg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblgreg.Size = New System.Drawing.Size(257, 19)
		Me.lblgreg.TabIndex = 257
		Me.lblgreg.Text = "Gregorian"
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(731, 77)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(131, 19)
		Me.Label1.TabIndex = 256
		Me.Label1.Text = "Gregorian Date:"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1371, 668)
		Me.Controls.Add(Me.lblRefD19)
		Me.Controls.Add(Me.lblRefD18)
		Me.Controls.Add(Me.lblRefD17)
		Me.Controls.Add(Me.lblRefD16)
		Me.Controls.Add(Me.lblRefD15)
		Me.Controls.Add(Me.lblRefD14)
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
		Me.Controls.Add(Me.lblJulD19)
		Me.Controls.Add(Me.lblJulD18)
		Me.Controls.Add(Me.lblJulD17)
		Me.Controls.Add(Me.lblJulD16)
		Me.Controls.Add(Me.lblJulD15)
		Me.Controls.Add(Me.lblJulD14)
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
		Me.Controls.Add(Me.lblGregD19)
		Me.Controls.Add(Me.lblGregD18)
		Me.Controls.Add(Me.lblGregD17)
		Me.Controls.Add(Me.lblGregD16)
		Me.Controls.Add(Me.lblGregD15)
		Me.Controls.Add(Me.lblGregD14)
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
		Me.Controls.Add(Me.lblJewD19)
		Me.Controls.Add(Me.lblJewD18)
		Me.Controls.Add(Me.lblJewD17)
		Me.Controls.Add(Me.lblJewD16)
		Me.Controls.Add(Me.lblJewD15)
		Me.Controls.Add(Me.lblJewD14)
		Me.Controls.Add(Me.lblJewD13)
		Me.Controls.Add(Me.lblJewD12)
		Me.Controls.Add(Me.lblJewD11)
		Me.Controls.Add(Me.lblJewD10)
		Me.Controls.Add(Me.lblJewD09)
		Me.Controls.Add(Me.lblJewD08)
		Me.Controls.Add(Me.lblJewD07)
		Me.Controls.Add(Me.lblJewD06)
		Me.Controls.Add(Me.lblJewD05)
		Me.Controls.Add(Me.lblJewD04)
		Me.Controls.Add(Me.lblJewD03)
		Me.Controls.Add(Me.lblJewD02)
		Me.Controls.Add(Me.lblRefD01)
		Me.Controls.Add(Me.lblJulD01)
		Me.Controls.Add(Me.lblGregD01)
		Me.Controls.Add(Me.lblJewD01)
		Me.Controls.Add(Me.lblWeekDay19)
		Me.Controls.Add(Me.lblWeekDay18)
		Me.Controls.Add(Me.lblWeekDay17)
		Me.Controls.Add(Me.lblWeekDay16)
		Me.Controls.Add(Me.lblWeekDay15)
		Me.Controls.Add(Me.lblWeekDay14)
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
		Me.Controls.Add(Me.lblHoly19)
		Me.Controls.Add(Me.lblHoly18)
		Me.Controls.Add(Me.lblHoly17)
		Me.Controls.Add(Me.lblHoly16)
		Me.Controls.Add(Me.lblHoly15)
		Me.Controls.Add(Me.lblHoly14)
		Me.Controls.Add(Me.lblHoly13)
		Me.Controls.Add(Me.lblHoly12)
		Me.Controls.Add(Me.lblHoly11)
		Me.Controls.Add(Me.lblHoly10)
		Me.Controls.Add(Me.lblHoly09)
		Me.Controls.Add(Me.lblHoly08)
		Me.Controls.Add(Me.lblHoly07)
		Me.Controls.Add(Me.lblHoly06)
		Me.Controls.Add(Me.lblHoly05)
		Me.Controls.Add(Me.lblHoly04)
		Me.Controls.Add(Me.lblHoly03)
		Me.Controls.Add(Me.lblHoly02)
		Me.Controls.Add(Me.lblRefD00)
		Me.Controls.Add(Me.lblJulD00)
		Me.Controls.Add(Me.lblGregD00)
		Me.Controls.Add(Me.lblJewD00)
		Me.Controls.Add(Me.lblWeekDay01)
		Me.Controls.Add(Me.lblWeekDay00)
		Me.Controls.Add(Me.lblHoly01)
		Me.Controls.Add(Me.lblHoly00)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.lbljul2)
		Me.Controls.Add(Me.lbllen)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.lblref)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.lbljul)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lbljew)
		Me.Controls.Add(Me.lblgreg)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cmdnmdisplay)
		Me.Controls.Add(Me.cmdcurj)
		Me.Controls.Add(Me.cmdclose)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "frmcomputed"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Holy Days for Computed Year "
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents cmdnmdisplay As System.Windows.Forms.Button
	Friend WithEvents lblRefD19 As System.Windows.Forms.Label
	Friend WithEvents lblRefD18 As System.Windows.Forms.Label
	Friend WithEvents lblRefD17 As System.Windows.Forms.Label
	Friend WithEvents lblRefD16 As System.Windows.Forms.Label
	Friend WithEvents lblRefD15 As System.Windows.Forms.Label
	Friend WithEvents lblRefD14 As System.Windows.Forms.Label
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
	Friend WithEvents lblJulD19 As System.Windows.Forms.Label
	Friend WithEvents lblJulD18 As System.Windows.Forms.Label
	Friend WithEvents lblJulD17 As System.Windows.Forms.Label
	Friend WithEvents lblJulD16 As System.Windows.Forms.Label
	Friend WithEvents lblJulD15 As System.Windows.Forms.Label
	Friend WithEvents lblJulD14 As System.Windows.Forms.Label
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
	Friend WithEvents lblGregD19 As System.Windows.Forms.Label
	Friend WithEvents lblGregD18 As System.Windows.Forms.Label
	Friend WithEvents lblGregD17 As System.Windows.Forms.Label
	Friend WithEvents lblGregD16 As System.Windows.Forms.Label
	Friend WithEvents lblGregD15 As System.Windows.Forms.Label
	Friend WithEvents lblGregD14 As System.Windows.Forms.Label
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
	Friend WithEvents lblJewD19 As System.Windows.Forms.Label
	Friend WithEvents lblJewD18 As System.Windows.Forms.Label
	Friend WithEvents lblJewD17 As System.Windows.Forms.Label
	Friend WithEvents lblJewD16 As System.Windows.Forms.Label
	Friend WithEvents lblJewD15 As System.Windows.Forms.Label
	Friend WithEvents lblJewD14 As System.Windows.Forms.Label
	Friend WithEvents lblJewD13 As System.Windows.Forms.Label
	Friend WithEvents lblJewD12 As System.Windows.Forms.Label
	Friend WithEvents lblJewD11 As System.Windows.Forms.Label
	Friend WithEvents lblJewD10 As System.Windows.Forms.Label
	Friend WithEvents lblJewD09 As System.Windows.Forms.Label
	Friend WithEvents lblJewD08 As System.Windows.Forms.Label
	Friend WithEvents lblJewD07 As System.Windows.Forms.Label
	Friend WithEvents lblJewD06 As System.Windows.Forms.Label
	Friend WithEvents lblJewD05 As System.Windows.Forms.Label
	Friend WithEvents lblJewD04 As System.Windows.Forms.Label
	Friend WithEvents lblJewD03 As System.Windows.Forms.Label
	Friend WithEvents lblJewD02 As System.Windows.Forms.Label
	Friend WithEvents lblRefD01 As System.Windows.Forms.Label
	Friend WithEvents lblJulD01 As System.Windows.Forms.Label
	Friend WithEvents lblGregD01 As System.Windows.Forms.Label
	Friend WithEvents lblJewD01 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay19 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay18 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay17 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay16 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay15 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay14 As System.Windows.Forms.Label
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
	Friend WithEvents lblHoly19 As System.Windows.Forms.Label
	Friend WithEvents lblHoly18 As System.Windows.Forms.Label
	Friend WithEvents lblHoly17 As System.Windows.Forms.Label
	Friend WithEvents lblHoly16 As System.Windows.Forms.Label
	Friend WithEvents lblHoly15 As System.Windows.Forms.Label
	Friend WithEvents lblHoly14 As System.Windows.Forms.Label
	Friend WithEvents lblHoly13 As System.Windows.Forms.Label
	Friend WithEvents lblHoly12 As System.Windows.Forms.Label
	Friend WithEvents lblHoly11 As System.Windows.Forms.Label
	Friend WithEvents lblHoly10 As System.Windows.Forms.Label
	Friend WithEvents lblHoly09 As System.Windows.Forms.Label
	Friend WithEvents lblHoly08 As System.Windows.Forms.Label
	Friend WithEvents lblHoly07 As System.Windows.Forms.Label
	Friend WithEvents lblHoly06 As System.Windows.Forms.Label
	Friend WithEvents lblHoly05 As System.Windows.Forms.Label
	Friend WithEvents lblHoly04 As System.Windows.Forms.Label
	Friend WithEvents lblHoly03 As System.Windows.Forms.Label
	Friend WithEvents lblHoly02 As System.Windows.Forms.Label
	Friend WithEvents lblRefD00 As System.Windows.Forms.Label
	Friend WithEvents lblJulD00 As System.Windows.Forms.Label
	Friend WithEvents lblGregD00 As System.Windows.Forms.Label
	Friend WithEvents lblJewD00 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay01 As System.Windows.Forms.Label
	Friend WithEvents lblWeekDay00 As System.Windows.Forms.Label
	Friend WithEvents lblHoly01 As System.Windows.Forms.Label
	Friend WithEvents lblHoly00 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents lbljul2 As System.Windows.Forms.Label
	Public WithEvents lbllen As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents lblref As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lbljul As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lbljew As System.Windows.Forms.Label
	Public WithEvents lblgreg As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
