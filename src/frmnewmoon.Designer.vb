<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmnewmoon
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblJewM12 = New System.Windows.Forms.Label()
        Me.lblJewM11 = New System.Windows.Forms.Label()
        Me.lblJewM10 = New System.Windows.Forms.Label()
        Me.lblJewM09 = New System.Windows.Forms.Label()
        Me.lblJewM08 = New System.Windows.Forms.Label()
        Me.lblJewM07 = New System.Windows.Forms.Label()
        Me.lblJewM06 = New System.Windows.Forms.Label()
        Me.lblJewM05 = New System.Windows.Forms.Label()
        Me.lblJewM04 = New System.Windows.Forms.Label()
        Me.lblJewM03 = New System.Windows.Forms.Label()
        Me.lblJewM02 = New System.Windows.Forms.Label()
        Me.lblJewM01 = New System.Windows.Forms.Label()
        Me.lblJewM13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbladgd13 = New System.Windows.Forms.Label()
        Me.lbladgd12 = New System.Windows.Forms.Label()
        Me.lbladgd11 = New System.Windows.Forms.Label()
        Me.lbladgd10 = New System.Windows.Forms.Label()
        Me.lbladgd09 = New System.Windows.Forms.Label()
        Me.lbladgd08 = New System.Windows.Forms.Label()
        Me.lbladgd07 = New System.Windows.Forms.Label()
        Me.lbladgd06 = New System.Windows.Forms.Label()
        Me.lbladgd05 = New System.Windows.Forms.Label()
        Me.lbladgd04 = New System.Windows.Forms.Label()
        Me.lbladgd03 = New System.Windows.Forms.Label()
        Me.lbladgd02 = New System.Windows.Forms.Label()
        Me.lbladgd01 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbladwd13 = New System.Windows.Forms.Label()
        Me.lbladwd12 = New System.Windows.Forms.Label()
        Me.lbladwd11 = New System.Windows.Forms.Label()
        Me.lbladwd10 = New System.Windows.Forms.Label()
        Me.lbladwd09 = New System.Windows.Forms.Label()
        Me.lbladwd08 = New System.Windows.Forms.Label()
        Me.lbladwd07 = New System.Windows.Forms.Label()
        Me.lbladwd06 = New System.Windows.Forms.Label()
        Me.lbladwd05 = New System.Windows.Forms.Label()
        Me.lbladwd04 = New System.Windows.Forms.Label()
        Me.lbladwd03 = New System.Windows.Forms.Label()
        Me.lbladwd02 = New System.Windows.Forms.Label()
        Me.lbladwd01 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblJewD13 = New System.Windows.Forms.Label()
        Me.lblJewD04 = New System.Windows.Forms.Label()
        Me.lblJewD03 = New System.Windows.Forms.Label()
        Me.lblJewD12 = New System.Windows.Forms.Label()
        Me.lblJewD11 = New System.Windows.Forms.Label()
        Me.lblJewD10 = New System.Windows.Forms.Label()
        Me.lblJewD09 = New System.Windows.Forms.Label()
        Me.lblJewD08 = New System.Windows.Forms.Label()
        Me.lblJewD07 = New System.Windows.Forms.Label()
        Me.lblJewD06 = New System.Windows.Forms.Label()
        Me.lblJewD05 = New System.Windows.Forms.Label()
        Me.lblJewD02 = New System.Windows.Forms.Label()
        Me.lblJewD01 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNMT01 = New System.Windows.Forms.Label()
        Me.lblNMT13 = New System.Windows.Forms.Label()
        Me.lblNMT12 = New System.Windows.Forms.Label()
        Me.lblNMT11 = New System.Windows.Forms.Label()
        Me.lblNMT10 = New System.Windows.Forms.Label()
        Me.lblNMT09 = New System.Windows.Forms.Label()
        Me.lblNMT08 = New System.Windows.Forms.Label()
        Me.lblNMT07 = New System.Windows.Forms.Label()
        Me.lblNMT06 = New System.Windows.Forms.Label()
        Me.lblNMT05 = New System.Windows.Forms.Label()
        Me.lblNMT04 = New System.Windows.Forms.Label()
        Me.lblNMT03 = New System.Windows.Forms.Label()
        Me.lblNMT02 = New System.Windows.Forms.Label()
        Me.lblJulD01 = New System.Windows.Forms.Label()
        Me.lblJulD13 = New System.Windows.Forms.Label()
        Me.lblJulD12 = New System.Windows.Forms.Label()
        Me.lblJulD11 = New System.Windows.Forms.Label()
        Me.lblJulD10 = New System.Windows.Forms.Label()
        Me.lblJulD09 = New System.Windows.Forms.Label()
        Me.lblJulD08 = New System.Windows.Forms.Label()
        Me.lblJulD07 = New System.Windows.Forms.Label()
        Me.lblJulD06 = New System.Windows.Forms.Label()
        Me.lblJulD05 = New System.Windows.Forms.Label()
        Me.lblJulD04 = New System.Windows.Forms.Label()
        Me.lblJulD03 = New System.Windows.Forms.Label()
        Me.lblJulD02 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblGregD13 = New System.Windows.Forms.Label()
        Me.lblGregD12 = New System.Windows.Forms.Label()
        Me.lblGregD11 = New System.Windows.Forms.Label()
        Me.lblGregD10 = New System.Windows.Forms.Label()
        Me.lblGregD09 = New System.Windows.Forms.Label()
        Me.lblGregD08 = New System.Windows.Forms.Label()
        Me.lblGregD07 = New System.Windows.Forms.Label()
        Me.lblGregD06 = New System.Windows.Forms.Label()
        Me.lblGregD05 = New System.Windows.Forms.Label()
        Me.lblGregD04 = New System.Windows.Forms.Label()
        Me.lblGregD03 = New System.Windows.Forms.Label()
        Me.lblGregD02 = New System.Windows.Forms.Label()
        Me.lblGregD01 = New System.Windows.Forms.Label()
        Me.lblWeekDay13 = New System.Windows.Forms.Label()
        Me.lblWeekDay12 = New System.Windows.Forms.Label()
        Me.lblWeekDay11 = New System.Windows.Forms.Label()
        Me.lblWeekDay10 = New System.Windows.Forms.Label()
        Me.lblWeekDay09 = New System.Windows.Forms.Label()
        Me.lblWeekDay08 = New System.Windows.Forms.Label()
        Me.lblWeekDay07 = New System.Windows.Forms.Label()
        Me.lblWeekDay06 = New System.Windows.Forms.Label()
        Me.lblWeekDay05 = New System.Windows.Forms.Label()
        Me.lblWeekDay04 = New System.Windows.Forms.Label()
        Me.lblWeekDay03 = New System.Windows.Forms.Label()
        Me.lblWeekDay02 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblWeekDay01 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(34, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 62)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblJewM12
        '
        Me.lblJewM12.AutoSize = True
        Me.lblJewM12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM12.Location = New System.Drawing.Point(40, 570)
        Me.lblJewM12.Name = "lblJewM12"
        Me.lblJewM12.Size = New System.Drawing.Size(85, 18)
        Me.lblJewM12.TabIndex = 342
        Me.lblJewM12.Text = "lblJewM12"
        '
        'lblJewM11
        '
        Me.lblJewM11.AutoSize = True
        Me.lblJewM11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM11.Location = New System.Drawing.Point(40, 552)
        Me.lblJewM11.Name = "lblJewM11"
        Me.lblJewM11.Size = New System.Drawing.Size(84, 18)
        Me.lblJewM11.TabIndex = 341
        Me.lblJewM11.Text = "lblJewM11"
        '
        'lblJewM10
        '
        Me.lblJewM10.AutoSize = True
        Me.lblJewM10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM10.Location = New System.Drawing.Point(40, 534)
        Me.lblJewM10.Name = "lblJewM10"
        Me.lblJewM10.Size = New System.Drawing.Size(86, 18)
        Me.lblJewM10.TabIndex = 340
        Me.lblJewM10.Text = "lblJewM10"
        '
        'lblJewM09
        '
        Me.lblJewM09.AutoSize = True
        Me.lblJewM09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM09.Location = New System.Drawing.Point(40, 485)
        Me.lblJewM09.Name = "lblJewM09"
        Me.lblJewM09.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM09.TabIndex = 339
        Me.lblJewM09.Text = "lblJewM09"
        '
        'lblJewM08
        '
        Me.lblJewM08.AutoSize = True
        Me.lblJewM08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM08.Location = New System.Drawing.Point(40, 467)
        Me.lblJewM08.Name = "lblJewM08"
        Me.lblJewM08.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM08.TabIndex = 338
        Me.lblJewM08.Text = "lblJewM08"
        '
        'lblJewM07
        '
        Me.lblJewM07.AutoSize = True
        Me.lblJewM07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM07.Location = New System.Drawing.Point(40, 449)
        Me.lblJewM07.Name = "lblJewM07"
        Me.lblJewM07.Size = New System.Drawing.Size(86, 18)
        Me.lblJewM07.TabIndex = 337
        Me.lblJewM07.Text = "lblJewM07"
        '
        'lblJewM06
        '
        Me.lblJewM06.AutoSize = True
        Me.lblJewM06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM06.Location = New System.Drawing.Point(40, 402)
        Me.lblJewM06.Name = "lblJewM06"
        Me.lblJewM06.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM06.TabIndex = 336
        Me.lblJewM06.Text = "lblJewM06"
        '
        'lblJewM05
        '
        Me.lblJewM05.AutoSize = True
        Me.lblJewM05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM05.Location = New System.Drawing.Point(40, 384)
        Me.lblJewM05.Name = "lblJewM05"
        Me.lblJewM05.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM05.TabIndex = 335
        Me.lblJewM05.Text = "lblJewM05"
        '
        'lblJewM04
        '
        Me.lblJewM04.AutoSize = True
        Me.lblJewM04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM04.Location = New System.Drawing.Point(40, 363)
        Me.lblJewM04.Name = "lblJewM04"
        Me.lblJewM04.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM04.TabIndex = 334
        Me.lblJewM04.Text = "lblJewM04"
        '
        'lblJewM03
        '
        Me.lblJewM03.AutoSize = True
        Me.lblJewM03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM03.Location = New System.Drawing.Point(40, 310)
        Me.lblJewM03.Name = "lblJewM03"
        Me.lblJewM03.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM03.TabIndex = 333
        Me.lblJewM03.Text = "lblJewM03"
        '
        'lblJewM02
        '
        Me.lblJewM02.AutoSize = True
        Me.lblJewM02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM02.Location = New System.Drawing.Point(40, 292)
        Me.lblJewM02.Name = "lblJewM02"
        Me.lblJewM02.Size = New System.Drawing.Size(87, 18)
        Me.lblJewM02.TabIndex = 332
        Me.lblJewM02.Text = "lblJewM02"
        '
        'lblJewM01
        '
        Me.lblJewM01.AutoSize = True
        Me.lblJewM01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM01.Location = New System.Drawing.Point(40, 274)
        Me.lblJewM01.Name = "lblJewM01"
        Me.lblJewM01.Size = New System.Drawing.Size(86, 18)
        Me.lblJewM01.TabIndex = 331
        Me.lblJewM01.Text = "lblJewM01"
        '
        'lblJewM13
        '
        Me.lblJewM13.AutoSize = True
        Me.lblJewM13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewM13.Location = New System.Drawing.Point(40, 621)
        Me.lblJewM13.Name = "lblJewM13"
        Me.lblJewM13.Size = New System.Drawing.Size(85, 18)
        Me.lblJewM13.TabIndex = 387
        Me.lblJewM13.Text = "lblJewM13"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(285, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(803, 38)
        Me.Label4.TabIndex = 414
        Me.Label4.Text = "Time from new moon to new moon is approximately 29.530594135 days or 29 days 12 h" & _
            "rs 44 min  3  1/3 sec     -- New Moon time is based on Jerusalem time -- for GMT sub" & _
            "tract 2 hours."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbladgd13
        '
        Me.lbladgd13.AutoSize = True
        Me.lbladgd13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd13.Location = New System.Drawing.Point(1213, 621)
        Me.lbladgd13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd13.Name = "lbladgd13"
        Me.lbladgd13.Size = New System.Drawing.Size(76, 18)
        Me.lbladgd13.TabIndex = 468
        Me.lbladgd13.Text = "lbladgd13"
        '
        'lbladgd12
        '
        Me.lbladgd12.AutoSize = True
        Me.lbladgd12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd12.Location = New System.Drawing.Point(1213, 570)
        Me.lbladgd12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd12.Name = "lbladgd12"
        Me.lbladgd12.Size = New System.Drawing.Size(76, 18)
        Me.lbladgd12.TabIndex = 467
        Me.lbladgd12.Text = "lbladgd12"
        '
        'lbladgd11
        '
        Me.lbladgd11.AutoSize = True
        Me.lbladgd11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd11.Location = New System.Drawing.Point(1213, 552)
        Me.lbladgd11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd11.Name = "lbladgd11"
        Me.lbladgd11.Size = New System.Drawing.Size(75, 18)
        Me.lbladgd11.TabIndex = 466
        Me.lbladgd11.Text = "lbladgd11"
        '
        'lbladgd10
        '
        Me.lbladgd10.AutoSize = True
        Me.lbladgd10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd10.Location = New System.Drawing.Point(1212, 534)
        Me.lbladgd10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd10.Name = "lbladgd10"
        Me.lbladgd10.Size = New System.Drawing.Size(77, 18)
        Me.lbladgd10.TabIndex = 465
        Me.lbladgd10.Text = "lbladgd10"
        '
        'lbladgd09
        '
        Me.lbladgd09.AutoSize = True
        Me.lbladgd09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd09.Location = New System.Drawing.Point(1213, 485)
        Me.lbladgd09.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd09.Name = "lbladgd09"
        Me.lbladgd09.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd09.TabIndex = 464
        Me.lbladgd09.Text = "lbladgd09"
        '
        'lbladgd08
        '
        Me.lbladgd08.AutoSize = True
        Me.lbladgd08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd08.Location = New System.Drawing.Point(1213, 467)
        Me.lbladgd08.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd08.Name = "lbladgd08"
        Me.lbladgd08.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd08.TabIndex = 463
        Me.lbladgd08.Text = "lbladgd08"
        '
        'lbladgd07
        '
        Me.lbladgd07.AutoSize = True
        Me.lbladgd07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd07.Location = New System.Drawing.Point(1213, 449)
        Me.lbladgd07.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd07.Name = "lbladgd07"
        Me.lbladgd07.Size = New System.Drawing.Size(77, 18)
        Me.lbladgd07.TabIndex = 462
        Me.lbladgd07.Text = "lbladgd07"
        '
        'lbladgd06
        '
        Me.lbladgd06.AutoSize = True
        Me.lbladgd06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd06.Location = New System.Drawing.Point(1213, 402)
        Me.lbladgd06.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd06.Name = "lbladgd06"
        Me.lbladgd06.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd06.TabIndex = 461
        Me.lbladgd06.Text = "lbladgd06"
        '
        'lbladgd05
        '
        Me.lbladgd05.AutoSize = True
        Me.lbladgd05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd05.Location = New System.Drawing.Point(1213, 384)
        Me.lbladgd05.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd05.Name = "lbladgd05"
        Me.lbladgd05.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd05.TabIndex = 460
        Me.lbladgd05.Text = "lbladgd05"
        '
        'lbladgd04
        '
        Me.lbladgd04.AutoSize = True
        Me.lbladgd04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd04.Location = New System.Drawing.Point(1213, 363)
        Me.lbladgd04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd04.Name = "lbladgd04"
        Me.lbladgd04.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd04.TabIndex = 459
        Me.lbladgd04.Text = "lbladgd04"
        '
        'lbladgd03
        '
        Me.lbladgd03.AutoSize = True
        Me.lbladgd03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd03.Location = New System.Drawing.Point(1213, 310)
        Me.lbladgd03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd03.Name = "lbladgd03"
        Me.lbladgd03.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd03.TabIndex = 458
        Me.lbladgd03.Text = "lbladgd03"
        '
        'lbladgd02
        '
        Me.lbladgd02.AutoSize = True
        Me.lbladgd02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd02.Location = New System.Drawing.Point(1213, 292)
        Me.lbladgd02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd02.Name = "lbladgd02"
        Me.lbladgd02.Size = New System.Drawing.Size(78, 18)
        Me.lbladgd02.TabIndex = 457
        Me.lbladgd02.Text = "lbladgd02"
        '
        'lbladgd01
        '
        Me.lbladgd01.AutoSize = True
        Me.lbladgd01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladgd01.Location = New System.Drawing.Point(1214, 274)
        Me.lbladgd01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladgd01.Name = "lbladgd01"
        Me.lbladgd01.Size = New System.Drawing.Size(77, 18)
        Me.lbladgd01.TabIndex = 456
        Me.lbladgd01.Text = "lbladgd01"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(1172, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(170, 46)
        Me.Label10.TabIndex = 455
        Me.Label10.Text = "Adjusted Gregorian  Date"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbladwd13
        '
        Me.lbladwd13.AutoSize = True
        Me.lbladwd13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd13.Location = New System.Drawing.Point(1057, 621)
        Me.lbladwd13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd13.Name = "lbladwd13"
        Me.lbladwd13.Size = New System.Drawing.Size(80, 18)
        Me.lbladwd13.TabIndex = 653
        Me.lbladwd13.Text = "lbladwd13"
        '
        'lbladwd12
        '
        Me.lbladwd12.AutoSize = True
        Me.lbladwd12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd12.Location = New System.Drawing.Point(1057, 570)
        Me.lbladwd12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd12.Name = "lbladwd12"
        Me.lbladwd12.Size = New System.Drawing.Size(80, 18)
        Me.lbladwd12.TabIndex = 652
        Me.lbladwd12.Text = "lbladwd12"
        '
        'lbladwd11
        '
        Me.lbladwd11.AutoSize = True
        Me.lbladwd11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd11.Location = New System.Drawing.Point(1057, 552)
        Me.lbladwd11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd11.Name = "lbladwd11"
        Me.lbladwd11.Size = New System.Drawing.Size(79, 18)
        Me.lbladwd11.TabIndex = 651
        Me.lbladwd11.Text = "lbladwd11"
        '
        'lbladwd10
        '
        Me.lbladwd10.AutoSize = True
        Me.lbladwd10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd10.Location = New System.Drawing.Point(1057, 534)
        Me.lbladwd10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd10.Name = "lbladwd10"
        Me.lbladwd10.Size = New System.Drawing.Size(81, 18)
        Me.lbladwd10.TabIndex = 650
        Me.lbladwd10.Text = "lbladwd10"
        '
        'lbladwd09
        '
        Me.lbladwd09.AutoSize = True
        Me.lbladwd09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd09.Location = New System.Drawing.Point(1057, 485)
        Me.lbladwd09.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd09.Name = "lbladwd09"
        Me.lbladwd09.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd09.TabIndex = 649
        Me.lbladwd09.Text = "lbladwd09"
        '
        'lbladwd08
        '
        Me.lbladwd08.AutoSize = True
        Me.lbladwd08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd08.Location = New System.Drawing.Point(1057, 467)
        Me.lbladwd08.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd08.Name = "lbladwd08"
        Me.lbladwd08.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd08.TabIndex = 648
        Me.lbladwd08.Text = "lbladwd08"
        '
        'lbladwd07
        '
        Me.lbladwd07.AutoSize = True
        Me.lbladwd07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd07.Location = New System.Drawing.Point(1057, 449)
        Me.lbladwd07.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd07.Name = "lbladwd07"
        Me.lbladwd07.Size = New System.Drawing.Size(81, 18)
        Me.lbladwd07.TabIndex = 647
        Me.lbladwd07.Text = "lbladwd07"
        '
        'lbladwd06
        '
        Me.lbladwd06.AutoSize = True
        Me.lbladwd06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd06.Location = New System.Drawing.Point(1057, 402)
        Me.lbladwd06.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd06.Name = "lbladwd06"
        Me.lbladwd06.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd06.TabIndex = 646
        Me.lbladwd06.Text = "lbladwd06"
        '
        'lbladwd05
        '
        Me.lbladwd05.AutoSize = True
        Me.lbladwd05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd05.Location = New System.Drawing.Point(1057, 384)
        Me.lbladwd05.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd05.Name = "lbladwd05"
        Me.lbladwd05.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd05.TabIndex = 645
        Me.lbladwd05.Text = "lbladwd05"
        '
        'lbladwd04
        '
        Me.lbladwd04.AutoSize = True
        Me.lbladwd04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd04.Location = New System.Drawing.Point(1057, 363)
        Me.lbladwd04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd04.Name = "lbladwd04"
        Me.lbladwd04.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd04.TabIndex = 644
        Me.lbladwd04.Text = "lbladwd04"
        '
        'lbladwd03
        '
        Me.lbladwd03.AutoSize = True
        Me.lbladwd03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd03.Location = New System.Drawing.Point(1057, 310)
        Me.lbladwd03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd03.Name = "lbladwd03"
        Me.lbladwd03.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd03.TabIndex = 643
        Me.lbladwd03.Text = "lbladwd03"
        '
        'lbladwd02
        '
        Me.lbladwd02.AutoSize = True
        Me.lbladwd02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd02.Location = New System.Drawing.Point(1057, 292)
        Me.lbladwd02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd02.Name = "lbladwd02"
        Me.lbladwd02.Size = New System.Drawing.Size(82, 18)
        Me.lbladwd02.TabIndex = 642
        Me.lbladwd02.Text = "lbladwd02"
        '
        'lbladwd01
        '
        Me.lbladwd01.AutoSize = True
        Me.lbladwd01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladwd01.Location = New System.Drawing.Point(1057, 274)
        Me.lbladwd01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbladwd01.Name = "lbladwd01"
        Me.lbladwd01.Size = New System.Drawing.Size(81, 18)
        Me.lbladwd01.TabIndex = 641
        Me.lbladwd01.Text = "lbladwd01"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(1046, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(109, 46)
        Me.Label5.TabIndex = 640
        Me.Label5.Text = "Adjusted Weekday"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(892, 201)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(104, 64)
        Me.Label46.TabIndex = 675
        Me.Label46.Text = "Adjusted Julian Date for Day 1"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJewD13
        '
        Me.lblJewD13.AutoSize = True
        Me.lblJewD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD13.Location = New System.Drawing.Point(901, 621)
        Me.lblJewD13.Name = "lblJewD13"
        Me.lblJewD13.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD13.TabIndex = 674
        Me.lblJewD13.Text = "lblJewD13"
        '
        'lblJewD04
        '
        Me.lblJewD04.AutoSize = True
        Me.lblJewD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD04.Location = New System.Drawing.Point(901, 363)
        Me.lblJewD04.Name = "lblJewD04"
        Me.lblJewD04.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD04.TabIndex = 673
        Me.lblJewD04.Text = "lblJewD04"
        '
        'lblJewD03
        '
        Me.lblJewD03.AutoSize = True
        Me.lblJewD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD03.Location = New System.Drawing.Point(901, 310)
        Me.lblJewD03.Name = "lblJewD03"
        Me.lblJewD03.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD03.TabIndex = 672
        Me.lblJewD03.Text = "lblJewD03"
        '
        'lblJewD12
        '
        Me.lblJewD12.AutoSize = True
        Me.lblJewD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD12.Location = New System.Drawing.Point(901, 570)
        Me.lblJewD12.Name = "lblJewD12"
        Me.lblJewD12.Size = New System.Drawing.Size(81, 18)
        Me.lblJewD12.TabIndex = 671
        Me.lblJewD12.Text = "lblJewD12"
        '
        'lblJewD11
        '
        Me.lblJewD11.AutoSize = True
        Me.lblJewD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD11.Location = New System.Drawing.Point(901, 552)
        Me.lblJewD11.Name = "lblJewD11"
        Me.lblJewD11.Size = New System.Drawing.Size(80, 18)
        Me.lblJewD11.TabIndex = 670
        Me.lblJewD11.Text = "lblJewD11"
        '
        'lblJewD10
        '
        Me.lblJewD10.AutoSize = True
        Me.lblJewD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD10.Location = New System.Drawing.Point(901, 534)
        Me.lblJewD10.Name = "lblJewD10"
        Me.lblJewD10.Size = New System.Drawing.Size(82, 18)
        Me.lblJewD10.TabIndex = 669
        Me.lblJewD10.Text = "lblJewD10"
        '
        'lblJewD09
        '
        Me.lblJewD09.AutoSize = True
        Me.lblJewD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD09.Location = New System.Drawing.Point(901, 485)
        Me.lblJewD09.Name = "lblJewD09"
        Me.lblJewD09.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD09.TabIndex = 668
        Me.lblJewD09.Text = "lblJewD09"
        '
        'lblJewD08
        '
        Me.lblJewD08.AutoSize = True
        Me.lblJewD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD08.Location = New System.Drawing.Point(901, 467)
        Me.lblJewD08.Name = "lblJewD08"
        Me.lblJewD08.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD08.TabIndex = 667
        Me.lblJewD08.Text = "lblJewD08"
        '
        'lblJewD07
        '
        Me.lblJewD07.AutoSize = True
        Me.lblJewD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD07.Location = New System.Drawing.Point(901, 449)
        Me.lblJewD07.Name = "lblJewD07"
        Me.lblJewD07.Size = New System.Drawing.Size(82, 18)
        Me.lblJewD07.TabIndex = 666
        Me.lblJewD07.Text = "lblJewD07"
        '
        'lblJewD06
        '
        Me.lblJewD06.AutoSize = True
        Me.lblJewD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD06.Location = New System.Drawing.Point(901, 402)
        Me.lblJewD06.Name = "lblJewD06"
        Me.lblJewD06.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD06.TabIndex = 665
        Me.lblJewD06.Text = "lblJewD06"
        '
        'lblJewD05
        '
        Me.lblJewD05.AutoSize = True
        Me.lblJewD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD05.Location = New System.Drawing.Point(901, 384)
        Me.lblJewD05.Name = "lblJewD05"
        Me.lblJewD05.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD05.TabIndex = 664
        Me.lblJewD05.Text = "lblJewD05"
        '
        'lblJewD02
        '
        Me.lblJewD02.AutoSize = True
        Me.lblJewD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD02.Location = New System.Drawing.Point(901, 292)
        Me.lblJewD02.Name = "lblJewD02"
        Me.lblJewD02.Size = New System.Drawing.Size(83, 18)
        Me.lblJewD02.TabIndex = 663
        Me.lblJewD02.Text = "lblJewD02"
        '
        'lblJewD01
        '
        Me.lblJewD01.AutoSize = True
        Me.lblJewD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJewD01.Location = New System.Drawing.Point(901, 274)
        Me.lblJewD01.Name = "lblJewD01"
        Me.lblJewD01.Size = New System.Drawing.Size(82, 18)
        Me.lblJewD01.TabIndex = 662
        Me.lblJewD01.Text = "lblJewD01"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(803, 570)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 18)
        Me.Label18.TabIndex = 661
        Me.Label18.Text = "| "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(803, 534)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 18)
        Me.Label17.TabIndex = 660
        Me.Label17.Text = "| "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(803, 485)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 18)
        Me.Label16.TabIndex = 659
        Me.Label16.Text = "| "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(803, 449)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 18)
        Me.Label15.TabIndex = 658
        Me.Label15.Text = "| "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(803, 402)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 18)
        Me.Label14.TabIndex = 657
        Me.Label14.Text = "| "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(803, 363)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 18)
        Me.Label13.TabIndex = 656
        Me.Label13.Text = "| "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(803, 310)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 18)
        Me.Label12.TabIndex = 655
        Me.Label12.Text = "| "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(803, 274)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 18)
        Me.Label11.TabIndex = 654
        Me.Label11.Text = "| "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(604, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(139, 53)
        Me.Label2.TabIndex = 676
        Me.Label2.Text = "New Moon Time"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNMT01
        '
        Me.lblNMT01.AutoSize = True
        Me.lblNMT01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT01.Location = New System.Drawing.Point(628, 274)
        Me.lblNMT01.Name = "lblNMT01"
        Me.lblNMT01.Size = New System.Drawing.Size(81, 18)
        Me.lblNMT01.TabIndex = 689
        Me.lblNMT01.Text = "lblNMT01"
        '
        'lblNMT13
        '
        Me.lblNMT13.AutoSize = True
        Me.lblNMT13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT13.Location = New System.Drawing.Point(628, 621)
        Me.lblNMT13.Name = "lblNMT13"
        Me.lblNMT13.Size = New System.Drawing.Size(80, 18)
        Me.lblNMT13.TabIndex = 688
        Me.lblNMT13.Text = "lblNMT13"
        '
        'lblNMT12
        '
        Me.lblNMT12.AutoSize = True
        Me.lblNMT12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT12.Location = New System.Drawing.Point(628, 570)
        Me.lblNMT12.Name = "lblNMT12"
        Me.lblNMT12.Size = New System.Drawing.Size(80, 18)
        Me.lblNMT12.TabIndex = 687
        Me.lblNMT12.Text = "lblNMT12"
        '
        'lblNMT11
        '
        Me.lblNMT11.AutoSize = True
        Me.lblNMT11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT11.Location = New System.Drawing.Point(628, 552)
        Me.lblNMT11.Name = "lblNMT11"
        Me.lblNMT11.Size = New System.Drawing.Size(79, 18)
        Me.lblNMT11.TabIndex = 686
        Me.lblNMT11.Text = "lblNMT11"
        '
        'lblNMT10
        '
        Me.lblNMT10.AutoSize = True
        Me.lblNMT10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT10.Location = New System.Drawing.Point(628, 534)
        Me.lblNMT10.Name = "lblNMT10"
        Me.lblNMT10.Size = New System.Drawing.Size(81, 18)
        Me.lblNMT10.TabIndex = 685
        Me.lblNMT10.Text = "lblNMT10"
        '
        'lblNMT09
        '
        Me.lblNMT09.AutoSize = True
        Me.lblNMT09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT09.Location = New System.Drawing.Point(628, 485)
        Me.lblNMT09.Name = "lblNMT09"
        Me.lblNMT09.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT09.TabIndex = 684
        Me.lblNMT09.Text = "lblNMT09"
        '
        'lblNMT08
        '
        Me.lblNMT08.AutoSize = True
        Me.lblNMT08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT08.Location = New System.Drawing.Point(628, 467)
        Me.lblNMT08.Name = "lblNMT08"
        Me.lblNMT08.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT08.TabIndex = 683
        Me.lblNMT08.Text = "lblNMT08"
        '
        'lblNMT07
        '
        Me.lblNMT07.AutoSize = True
        Me.lblNMT07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT07.Location = New System.Drawing.Point(628, 449)
        Me.lblNMT07.Name = "lblNMT07"
        Me.lblNMT07.Size = New System.Drawing.Size(81, 18)
        Me.lblNMT07.TabIndex = 682
        Me.lblNMT07.Text = "lblNMT07"
        '
        'lblNMT06
        '
        Me.lblNMT06.AutoSize = True
        Me.lblNMT06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT06.Location = New System.Drawing.Point(628, 402)
        Me.lblNMT06.Name = "lblNMT06"
        Me.lblNMT06.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT06.TabIndex = 681
        Me.lblNMT06.Text = "lblNMT06"
        '
        'lblNMT05
        '
        Me.lblNMT05.AutoSize = True
        Me.lblNMT05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT05.Location = New System.Drawing.Point(628, 384)
        Me.lblNMT05.Name = "lblNMT05"
        Me.lblNMT05.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT05.TabIndex = 680
        Me.lblNMT05.Text = "lblNMT05"
        '
        'lblNMT04
        '
        Me.lblNMT04.AutoSize = True
        Me.lblNMT04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT04.Location = New System.Drawing.Point(628, 363)
        Me.lblNMT04.Name = "lblNMT04"
        Me.lblNMT04.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT04.TabIndex = 679
        Me.lblNMT04.Text = "lblNMT04"
        '
        'lblNMT03
        '
        Me.lblNMT03.AutoSize = True
        Me.lblNMT03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT03.Location = New System.Drawing.Point(628, 310)
        Me.lblNMT03.Name = "lblNMT03"
        Me.lblNMT03.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT03.TabIndex = 678
        Me.lblNMT03.Text = "lblNMT03"
        '
        'lblNMT02
        '
        Me.lblNMT02.AutoSize = True
        Me.lblNMT02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMT02.Location = New System.Drawing.Point(628, 292)
        Me.lblNMT02.Name = "lblNMT02"
        Me.lblNMT02.Size = New System.Drawing.Size(82, 18)
        Me.lblNMT02.TabIndex = 677
        Me.lblNMT02.Text = "lblNMT02"
        '
        'lblJulD01
        '
        Me.lblJulD01.AutoSize = True
        Me.lblJulD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD01.Location = New System.Drawing.Point(464, 274)
        Me.lblJulD01.Name = "lblJulD01"
        Me.lblJulD01.Size = New System.Drawing.Size(75, 18)
        Me.lblJulD01.TabIndex = 703
        Me.lblJulD01.Text = "lblJulD01"
        '
        'lblJulD13
        '
        Me.lblJulD13.AutoSize = True
        Me.lblJulD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD13.Location = New System.Drawing.Point(464, 621)
        Me.lblJulD13.Name = "lblJulD13"
        Me.lblJulD13.Size = New System.Drawing.Size(74, 18)
        Me.lblJulD13.TabIndex = 702
        Me.lblJulD13.Text = "lblJulD13"
        '
        'lblJulD12
        '
        Me.lblJulD12.AutoSize = True
        Me.lblJulD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD12.Location = New System.Drawing.Point(464, 570)
        Me.lblJulD12.Name = "lblJulD12"
        Me.lblJulD12.Size = New System.Drawing.Size(74, 18)
        Me.lblJulD12.TabIndex = 701
        Me.lblJulD12.Text = "lblJulD12"
        '
        'lblJulD11
        '
        Me.lblJulD11.AutoSize = True
        Me.lblJulD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD11.Location = New System.Drawing.Point(464, 552)
        Me.lblJulD11.Name = "lblJulD11"
        Me.lblJulD11.Size = New System.Drawing.Size(73, 18)
        Me.lblJulD11.TabIndex = 700
        Me.lblJulD11.Text = "lblJulD11"
        '
        'lblJulD10
        '
        Me.lblJulD10.AutoSize = True
        Me.lblJulD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD10.Location = New System.Drawing.Point(464, 534)
        Me.lblJulD10.Name = "lblJulD10"
        Me.lblJulD10.Size = New System.Drawing.Size(75, 18)
        Me.lblJulD10.TabIndex = 699
        Me.lblJulD10.Text = "lblJulD10"
        '
        'lblJulD09
        '
        Me.lblJulD09.AutoSize = True
        Me.lblJulD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD09.Location = New System.Drawing.Point(464, 485)
        Me.lblJulD09.Name = "lblJulD09"
        Me.lblJulD09.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD09.TabIndex = 698
        Me.lblJulD09.Text = "lblJulD09"
        '
        'lblJulD08
        '
        Me.lblJulD08.AutoSize = True
        Me.lblJulD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD08.Location = New System.Drawing.Point(464, 467)
        Me.lblJulD08.Name = "lblJulD08"
        Me.lblJulD08.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD08.TabIndex = 697
        Me.lblJulD08.Text = "lblJulD08"
        '
        'lblJulD07
        '
        Me.lblJulD07.AutoSize = True
        Me.lblJulD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD07.Location = New System.Drawing.Point(464, 449)
        Me.lblJulD07.Name = "lblJulD07"
        Me.lblJulD07.Size = New System.Drawing.Size(75, 18)
        Me.lblJulD07.TabIndex = 696
        Me.lblJulD07.Text = "lblJulD07"
        '
        'lblJulD06
        '
        Me.lblJulD06.AutoSize = True
        Me.lblJulD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD06.Location = New System.Drawing.Point(464, 402)
        Me.lblJulD06.Name = "lblJulD06"
        Me.lblJulD06.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD06.TabIndex = 695
        Me.lblJulD06.Text = "lblJulD06"
        '
        'lblJulD05
        '
        Me.lblJulD05.AutoSize = True
        Me.lblJulD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD05.Location = New System.Drawing.Point(464, 384)
        Me.lblJulD05.Name = "lblJulD05"
        Me.lblJulD05.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD05.TabIndex = 694
        Me.lblJulD05.Text = "lblJulD05"
        '
        'lblJulD04
        '
        Me.lblJulD04.AutoSize = True
        Me.lblJulD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD04.Location = New System.Drawing.Point(464, 363)
        Me.lblJulD04.Name = "lblJulD04"
        Me.lblJulD04.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD04.TabIndex = 693
        Me.lblJulD04.Text = "lblJulD04"
        '
        'lblJulD03
        '
        Me.lblJulD03.AutoSize = True
        Me.lblJulD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD03.Location = New System.Drawing.Point(464, 310)
        Me.lblJulD03.Name = "lblJulD03"
        Me.lblJulD03.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD03.TabIndex = 692
        Me.lblJulD03.Text = "lblJulD03"
        '
        'lblJulD02
        '
        Me.lblJulD02.AutoSize = True
        Me.lblJulD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJulD02.Location = New System.Drawing.Point(464, 292)
        Me.lblJulD02.Name = "lblJulD02"
        Me.lblJulD02.Size = New System.Drawing.Size(76, 18)
        Me.lblJulD02.TabIndex = 691
        Me.lblJulD02.Text = "lblJulD02"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(463, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(126, 54)
        Me.Label1.TabIndex = 690
        Me.Label1.Text = "New Moon Julian Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(321, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(117, 54)
        Me.Label8.TabIndex = 717
        Me.Label8.Text = "Gregorian " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGregD13
        '
        Me.lblGregD13.AutoSize = True
        Me.lblGregD13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD13.Location = New System.Drawing.Point(336, 621)
        Me.lblGregD13.Name = "lblGregD13"
        Me.lblGregD13.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD13.TabIndex = 716
        Me.lblGregD13.Text = "lblGregD13"
        '
        'lblGregD12
        '
        Me.lblGregD12.AutoSize = True
        Me.lblGregD12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD12.Location = New System.Drawing.Point(336, 570)
        Me.lblGregD12.Name = "lblGregD12"
        Me.lblGregD12.Size = New System.Drawing.Size(88, 18)
        Me.lblGregD12.TabIndex = 715
        Me.lblGregD12.Text = "lblGregD12"
        '
        'lblGregD11
        '
        Me.lblGregD11.AutoSize = True
        Me.lblGregD11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD11.Location = New System.Drawing.Point(336, 552)
        Me.lblGregD11.Name = "lblGregD11"
        Me.lblGregD11.Size = New System.Drawing.Size(87, 18)
        Me.lblGregD11.TabIndex = 714
        Me.lblGregD11.Text = "lblGregD11"
        '
        'lblGregD10
        '
        Me.lblGregD10.AutoSize = True
        Me.lblGregD10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD10.Location = New System.Drawing.Point(336, 534)
        Me.lblGregD10.Name = "lblGregD10"
        Me.lblGregD10.Size = New System.Drawing.Size(89, 18)
        Me.lblGregD10.TabIndex = 713
        Me.lblGregD10.Text = "lblGregD10"
        '
        'lblGregD09
        '
        Me.lblGregD09.AutoSize = True
        Me.lblGregD09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD09.Location = New System.Drawing.Point(336, 485)
        Me.lblGregD09.Name = "lblGregD09"
        Me.lblGregD09.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD09.TabIndex = 712
        Me.lblGregD09.Text = "lblGregD09"
        '
        'lblGregD08
        '
        Me.lblGregD08.AutoSize = True
        Me.lblGregD08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD08.Location = New System.Drawing.Point(336, 467)
        Me.lblGregD08.Name = "lblGregD08"
        Me.lblGregD08.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD08.TabIndex = 711
        Me.lblGregD08.Text = "lblGregD08"
        '
        'lblGregD07
        '
        Me.lblGregD07.AutoSize = True
        Me.lblGregD07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD07.Location = New System.Drawing.Point(336, 449)
        Me.lblGregD07.Name = "lblGregD07"
        Me.lblGregD07.Size = New System.Drawing.Size(89, 18)
        Me.lblGregD07.TabIndex = 710
        Me.lblGregD07.Text = "lblGregD07"
        '
        'lblGregD06
        '
        Me.lblGregD06.AutoSize = True
        Me.lblGregD06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD06.Location = New System.Drawing.Point(336, 402)
        Me.lblGregD06.Name = "lblGregD06"
        Me.lblGregD06.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD06.TabIndex = 709
        Me.lblGregD06.Text = "lblGregD06"
        '
        'lblGregD05
        '
        Me.lblGregD05.AutoSize = True
        Me.lblGregD05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD05.Location = New System.Drawing.Point(336, 384)
        Me.lblGregD05.Name = "lblGregD05"
        Me.lblGregD05.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD05.TabIndex = 708
        Me.lblGregD05.Text = "lblGregD05"
        '
        'lblGregD04
        '
        Me.lblGregD04.AutoSize = True
        Me.lblGregD04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD04.Location = New System.Drawing.Point(336, 363)
        Me.lblGregD04.Name = "lblGregD04"
        Me.lblGregD04.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD04.TabIndex = 707
        Me.lblGregD04.Text = "lblGregD04"
        '
        'lblGregD03
        '
        Me.lblGregD03.AutoSize = True
        Me.lblGregD03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD03.Location = New System.Drawing.Point(336, 310)
        Me.lblGregD03.Name = "lblGregD03"
        Me.lblGregD03.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD03.TabIndex = 706
        Me.lblGregD03.Text = "lblGregD03"
        '
        'lblGregD02
        '
        Me.lblGregD02.AutoSize = True
        Me.lblGregD02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD02.Location = New System.Drawing.Point(336, 292)
        Me.lblGregD02.Name = "lblGregD02"
        Me.lblGregD02.Size = New System.Drawing.Size(90, 18)
        Me.lblGregD02.TabIndex = 705
        Me.lblGregD02.Text = "lblGregD02"
        '
        'lblGregD01
        '
        Me.lblGregD01.AutoSize = True
        Me.lblGregD01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGregD01.Location = New System.Drawing.Point(336, 274)
        Me.lblGregD01.Name = "lblGregD01"
        Me.lblGregD01.Size = New System.Drawing.Size(89, 18)
        Me.lblGregD01.TabIndex = 704
        Me.lblGregD01.Text = "lblGregD01"
        '
        'lblWeekDay13
        '
        Me.lblWeekDay13.AutoSize = True
        Me.lblWeekDay13.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay13.Location = New System.Drawing.Point(174, 621)
        Me.lblWeekDay13.Name = "lblWeekDay13"
        Me.lblWeekDay13.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay13.TabIndex = 730
        Me.lblWeekDay13.Text = "lblWeekDay13"
        '
        'lblWeekDay12
        '
        Me.lblWeekDay12.AutoSize = True
        Me.lblWeekDay12.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay12.Location = New System.Drawing.Point(174, 570)
        Me.lblWeekDay12.Name = "lblWeekDay12"
        Me.lblWeekDay12.Size = New System.Drawing.Size(110, 18)
        Me.lblWeekDay12.TabIndex = 729
        Me.lblWeekDay12.Text = "lblWeekDay12"
        '
        'lblWeekDay11
        '
        Me.lblWeekDay11.AutoSize = True
        Me.lblWeekDay11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay11.Location = New System.Drawing.Point(174, 552)
        Me.lblWeekDay11.Name = "lblWeekDay11"
        Me.lblWeekDay11.Size = New System.Drawing.Size(109, 18)
        Me.lblWeekDay11.TabIndex = 728
        Me.lblWeekDay11.Text = "lblWeekDay11"
        '
        'lblWeekDay10
        '
        Me.lblWeekDay10.AutoSize = True
        Me.lblWeekDay10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay10.Location = New System.Drawing.Point(174, 534)
        Me.lblWeekDay10.Name = "lblWeekDay10"
        Me.lblWeekDay10.Size = New System.Drawing.Size(111, 18)
        Me.lblWeekDay10.TabIndex = 727
        Me.lblWeekDay10.Text = "lblWeekDay10"
        '
        'lblWeekDay09
        '
        Me.lblWeekDay09.AutoSize = True
        Me.lblWeekDay09.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay09.Location = New System.Drawing.Point(174, 485)
        Me.lblWeekDay09.Name = "lblWeekDay09"
        Me.lblWeekDay09.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay09.TabIndex = 726
        Me.lblWeekDay09.Text = "lblWeekDay09"
        '
        'lblWeekDay08
        '
        Me.lblWeekDay08.AutoSize = True
        Me.lblWeekDay08.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay08.Location = New System.Drawing.Point(174, 467)
        Me.lblWeekDay08.Name = "lblWeekDay08"
        Me.lblWeekDay08.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay08.TabIndex = 725
        Me.lblWeekDay08.Text = "lblWeekDay08"
        '
        'lblWeekDay07
        '
        Me.lblWeekDay07.AutoSize = True
        Me.lblWeekDay07.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay07.Location = New System.Drawing.Point(173, 449)
        Me.lblWeekDay07.Name = "lblWeekDay07"
        Me.lblWeekDay07.Size = New System.Drawing.Size(111, 18)
        Me.lblWeekDay07.TabIndex = 724
        Me.lblWeekDay07.Text = "lblWeekDay07"
        '
        'lblWeekDay06
        '
        Me.lblWeekDay06.AutoSize = True
        Me.lblWeekDay06.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay06.Location = New System.Drawing.Point(174, 402)
        Me.lblWeekDay06.Name = "lblWeekDay06"
        Me.lblWeekDay06.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay06.TabIndex = 723
        Me.lblWeekDay06.Text = "lblWeekDay06"
        '
        'lblWeekDay05
        '
        Me.lblWeekDay05.AutoSize = True
        Me.lblWeekDay05.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay05.Location = New System.Drawing.Point(174, 384)
        Me.lblWeekDay05.Name = "lblWeekDay05"
        Me.lblWeekDay05.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay05.TabIndex = 722
        Me.lblWeekDay05.Text = "lblWeekDay05"
        '
        'lblWeekDay04
        '
        Me.lblWeekDay04.AutoSize = True
        Me.lblWeekDay04.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay04.Location = New System.Drawing.Point(174, 363)
        Me.lblWeekDay04.Name = "lblWeekDay04"
        Me.lblWeekDay04.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay04.TabIndex = 721
        Me.lblWeekDay04.Text = "lblWeekDay04"
        '
        'lblWeekDay03
        '
        Me.lblWeekDay03.AutoSize = True
        Me.lblWeekDay03.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay03.Location = New System.Drawing.Point(174, 310)
        Me.lblWeekDay03.Name = "lblWeekDay03"
        Me.lblWeekDay03.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay03.TabIndex = 720
        Me.lblWeekDay03.Text = "lblWeekDay03"
        '
        'lblWeekDay02
        '
        Me.lblWeekDay02.AutoSize = True
        Me.lblWeekDay02.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay02.Location = New System.Drawing.Point(174, 292)
        Me.lblWeekDay02.Name = "lblWeekDay02"
        Me.lblWeekDay02.Size = New System.Drawing.Size(112, 18)
        Me.lblWeekDay02.TabIndex = 719
        Me.lblWeekDay02.Text = "lblWeekDay02"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(180, 220)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 23)
        Me.Label6.TabIndex = 718
        Me.Label6.Text = "WeekDay"
        '
        'lblWeekDay01
        '
        Me.lblWeekDay01.AutoSize = True
        Me.lblWeekDay01.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekDay01.Location = New System.Drawing.Point(175, 274)
        Me.lblWeekDay01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWeekDay01.Name = "lblWeekDay01"
        Me.lblWeekDay01.Size = New System.Drawing.Size(111, 18)
        Me.lblWeekDay01.TabIndex = 731
        Me.lblWeekDay01.Text = "lblWeekDay01"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(354, 157)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(202, 25)
        Me.Label7.TabIndex = 732
        Me.Label7.Text = "Actual New Moon"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(803, 621)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 18)
        Me.Label3.TabIndex = 733
        Me.Label3.Text = "| "
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(379, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(567, 38)
        Me.Label9.TabIndex = 734
        Me.Label9.Text = "Note:  These times are based on an average lunar cycle for calendar purposes and " & _
            "will not match actual observatory time."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(36, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(88, 54)
        Me.Label19.TabIndex = 735
        Me.Label19.Text = "Jewish Month" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmnewmoon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1427, 687)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblWeekDay01)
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
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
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
        Me.Controls.Add(Me.lblGregD01)
        Me.Controls.Add(Me.lblJulD01)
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
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblNMT01)
        Me.Controls.Add(Me.lblNMT13)
        Me.Controls.Add(Me.lblNMT12)
        Me.Controls.Add(Me.lblNMT11)
        Me.Controls.Add(Me.lblNMT10)
        Me.Controls.Add(Me.lblNMT09)
        Me.Controls.Add(Me.lblNMT08)
        Me.Controls.Add(Me.lblNMT07)
        Me.Controls.Add(Me.lblNMT06)
        Me.Controls.Add(Me.lblNMT05)
        Me.Controls.Add(Me.lblNMT04)
        Me.Controls.Add(Me.lblNMT03)
        Me.Controls.Add(Me.lblNMT02)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lblJewD13)
        Me.Controls.Add(Me.lblJewD04)
        Me.Controls.Add(Me.lblJewD03)
        Me.Controls.Add(Me.lblJewD12)
        Me.Controls.Add(Me.lblJewD11)
        Me.Controls.Add(Me.lblJewD10)
        Me.Controls.Add(Me.lblJewD09)
        Me.Controls.Add(Me.lblJewD08)
        Me.Controls.Add(Me.lblJewD07)
        Me.Controls.Add(Me.lblJewD06)
        Me.Controls.Add(Me.lblJewD05)
        Me.Controls.Add(Me.lblJewD02)
        Me.Controls.Add(Me.lblJewD01)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbladwd13)
        Me.Controls.Add(Me.lbladwd12)
        Me.Controls.Add(Me.lbladwd11)
        Me.Controls.Add(Me.lbladwd10)
        Me.Controls.Add(Me.lbladwd09)
        Me.Controls.Add(Me.lbladwd08)
        Me.Controls.Add(Me.lbladwd07)
        Me.Controls.Add(Me.lbladwd06)
        Me.Controls.Add(Me.lbladwd05)
        Me.Controls.Add(Me.lbladwd04)
        Me.Controls.Add(Me.lbladwd03)
        Me.Controls.Add(Me.lbladwd02)
        Me.Controls.Add(Me.lbladwd01)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbladgd13)
        Me.Controls.Add(Me.lbladgd12)
        Me.Controls.Add(Me.lbladgd11)
        Me.Controls.Add(Me.lbladgd10)
        Me.Controls.Add(Me.lbladgd09)
        Me.Controls.Add(Me.lbladgd08)
        Me.Controls.Add(Me.lbladgd07)
        Me.Controls.Add(Me.lbladgd06)
        Me.Controls.Add(Me.lbladgd05)
        Me.Controls.Add(Me.lbladgd04)
        Me.Controls.Add(Me.lbladgd03)
        Me.Controls.Add(Me.lbladgd02)
        Me.Controls.Add(Me.lbladgd01)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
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
        Me.Controls.Add(Me.lblJewM01)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmnewmoon"
        Me.Text = "Actual New Moons Current"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblJewM12 As System.Windows.Forms.Label
    Friend WithEvents lblJewM11 As System.Windows.Forms.Label
    Friend WithEvents lblJewM10 As System.Windows.Forms.Label
    Friend WithEvents lblJewM09 As System.Windows.Forms.Label
    Friend WithEvents lblJewM08 As System.Windows.Forms.Label
    Friend WithEvents lblJewM07 As System.Windows.Forms.Label
    Friend WithEvents lblJewM06 As System.Windows.Forms.Label
    Friend WithEvents lblJewM05 As System.Windows.Forms.Label
    Friend WithEvents lblJewM04 As System.Windows.Forms.Label
    Friend WithEvents lblJewM03 As System.Windows.Forms.Label
    Friend WithEvents lblJewM02 As System.Windows.Forms.Label
    Friend WithEvents lblJewM01 As System.Windows.Forms.Label
    Friend WithEvents lblJewM13 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbladgd13 As System.Windows.Forms.Label
    Friend WithEvents lbladgd12 As System.Windows.Forms.Label
    Friend WithEvents lbladgd11 As System.Windows.Forms.Label
    Friend WithEvents lbladgd10 As System.Windows.Forms.Label
    Friend WithEvents lbladgd09 As System.Windows.Forms.Label
    Friend WithEvents lbladgd08 As System.Windows.Forms.Label
    Friend WithEvents lbladgd07 As System.Windows.Forms.Label
    Friend WithEvents lbladgd06 As System.Windows.Forms.Label
    Friend WithEvents lbladgd05 As System.Windows.Forms.Label
    Friend WithEvents lbladgd04 As System.Windows.Forms.Label
    Friend WithEvents lbladgd03 As System.Windows.Forms.Label
    Friend WithEvents lbladgd02 As System.Windows.Forms.Label
    Friend WithEvents lbladgd01 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbladwd13 As System.Windows.Forms.Label
    Friend WithEvents lbladwd12 As System.Windows.Forms.Label
    Friend WithEvents lbladwd11 As System.Windows.Forms.Label
    Friend WithEvents lbladwd10 As System.Windows.Forms.Label
    Friend WithEvents lbladwd09 As System.Windows.Forms.Label
    Friend WithEvents lbladwd08 As System.Windows.Forms.Label
    Friend WithEvents lbladwd07 As System.Windows.Forms.Label
    Friend WithEvents lbladwd06 As System.Windows.Forms.Label
    Friend WithEvents lbladwd05 As System.Windows.Forms.Label
    Friend WithEvents lbladwd04 As System.Windows.Forms.Label
    Friend WithEvents lbladwd03 As System.Windows.Forms.Label
    Friend WithEvents lbladwd02 As System.Windows.Forms.Label
    Friend WithEvents lbladwd01 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblJewD13 As System.Windows.Forms.Label
    Friend WithEvents lblJewD04 As System.Windows.Forms.Label
    Friend WithEvents lblJewD03 As System.Windows.Forms.Label
    Friend WithEvents lblJewD12 As System.Windows.Forms.Label
    Friend WithEvents lblJewD11 As System.Windows.Forms.Label
    Friend WithEvents lblJewD10 As System.Windows.Forms.Label
    Friend WithEvents lblJewD09 As System.Windows.Forms.Label
    Friend WithEvents lblJewD08 As System.Windows.Forms.Label
    Friend WithEvents lblJewD07 As System.Windows.Forms.Label
    Friend WithEvents lblJewD06 As System.Windows.Forms.Label
    Friend WithEvents lblJewD05 As System.Windows.Forms.Label
    Friend WithEvents lblJewD02 As System.Windows.Forms.Label
    Friend WithEvents lblJewD01 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNMT01 As System.Windows.Forms.Label
    Friend WithEvents lblNMT13 As System.Windows.Forms.Label
    Friend WithEvents lblNMT12 As System.Windows.Forms.Label
    Friend WithEvents lblNMT11 As System.Windows.Forms.Label
    Friend WithEvents lblNMT10 As System.Windows.Forms.Label
    Friend WithEvents lblNMT09 As System.Windows.Forms.Label
    Friend WithEvents lblNMT08 As System.Windows.Forms.Label
    Friend WithEvents lblNMT07 As System.Windows.Forms.Label
    Friend WithEvents lblNMT06 As System.Windows.Forms.Label
    Friend WithEvents lblNMT05 As System.Windows.Forms.Label
    Friend WithEvents lblNMT04 As System.Windows.Forms.Label
    Friend WithEvents lblNMT03 As System.Windows.Forms.Label
    Friend WithEvents lblNMT02 As System.Windows.Forms.Label
    Friend WithEvents lblJulD01 As System.Windows.Forms.Label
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
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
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
    Friend WithEvents lblGregD01 As System.Windows.Forms.Label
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
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay01 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
End Class
