<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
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
	Public WithEvents cmdchgtimez As System.Windows.Forms.Button
    Public WithEvents cmdmulti As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdabout As System.Windows.Forms.Button
    Public WithEvents cmddisph As System.Windows.Forms.Button
    Public WithEvents cmdcompute As System.Windows.Forms.Button
    Public WithEvents cmdquit As System.Windows.Forms.Button
    Public WithEvents lblweekday As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblgmt As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lbltimezone As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblj As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lbljer As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblmessage As System.Windows.Forms.Label
    Public WithEvents lblreference As System.Windows.Forms.Label
    Public WithEvents lbljul As System.Windows.Forms.Label
    Public WithEvents lblref As System.Windows.Forms.Label
    Public WithEvents lbljewish As System.Windows.Forms.Label
    Public WithEvents lbljulian As System.Windows.Forms.Label
    Public WithEvents lbltoday As System.Windows.Forms.Label
    Public WithEvents lblstardate As System.Windows.Forms.Label
    Public WithEvents lblstar As System.Windows.Forms.Label
    Public WithEvents lblmara As System.Windows.Forms.Label
    Public WithEvents lbltime As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdchgtimez = New System.Windows.Forms.Button
        Me.cmdmulti = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdabout = New System.Windows.Forms.Button
        Me.cmddisph = New System.Windows.Forms.Button
        Me.cmdcompute = New System.Windows.Forms.Button
        Me.cmdquit = New System.Windows.Forms.Button
        Me.lblweekday = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblgmt = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbltimezone = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblj = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbljer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblmessage = New System.Windows.Forms.Label
        Me.lblreference = New System.Windows.Forms.Label
        Me.lbljul = New System.Windows.Forms.Label
        Me.lblref = New System.Windows.Forms.Label
        Me.lbljewish = New System.Windows.Forms.Label
        Me.lbljulian = New System.Windows.Forms.Label
        Me.lbltoday = New System.Windows.Forms.Label
        Me.lblstardate = New System.Windows.Forms.Label
        Me.lblstar = New System.Windows.Forms.Label
        Me.lblmara = New System.Windows.Forms.Label
        Me.lbltime = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdrules = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblgy = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdchgtimez
        '
        Me.cmdchgtimez.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdchgtimez.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdchgtimez.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdchgtimez.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdchgtimez.Location = New System.Drawing.Point(1011, 541)
        Me.cmdchgtimez.Name = "cmdchgtimez"
        Me.cmdchgtimez.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdchgtimez.Size = New System.Drawing.Size(125, 95)
        Me.cmdchgtimez.TabIndex = 6
        Me.cmdchgtimez.Text = "Set Program Defaults"
        Me.cmdchgtimez.UseVisualStyleBackColor = False
        '
        'cmdmulti
        '
        Me.cmdmulti.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdmulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdmulti.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdmulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdmulti.Location = New System.Drawing.Point(525, 541)
        Me.cmdmulti.Name = "cmdmulti"
        Me.cmdmulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdmulti.Size = New System.Drawing.Size(139, 95)
        Me.cmdmulti.TabIndex = 3
        Me.cmdmulti.Text = "Compute Multiple Year Data"
        Me.cmdmulti.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'cmdabout
        '
        Me.cmdabout.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdabout.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdabout.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdabout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdabout.Location = New System.Drawing.Point(851, 541)
        Me.cmdabout.Name = "cmdabout"
        Me.cmdabout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdabout.Size = New System.Drawing.Size(136, 95)
        Me.cmdabout.TabIndex = 5
        Me.cmdabout.Text = "About Mara-Time"
        Me.cmdabout.UseVisualStyleBackColor = False
        '
        'cmddisph
        '
        Me.cmddisph.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmddisph.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmddisph.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmddisph.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmddisph.Location = New System.Drawing.Point(199, 541)
        Me.cmddisph.Name = "cmddisph"
        Me.cmddisph.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmddisph.Size = New System.Drawing.Size(138, 95)
        Me.cmddisph.TabIndex = 1
        Me.cmddisph.Text = "Display Holy Days"
        Me.cmddisph.UseVisualStyleBackColor = False
        '
        'cmdcompute
        '
        Me.cmdcompute.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdcompute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcompute.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcompute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcompute.Location = New System.Drawing.Point(358, 541)
        Me.cmdcompute.Name = "cmdcompute"
        Me.cmdcompute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcompute.Size = New System.Drawing.Size(143, 95)
        Me.cmdcompute.TabIndex = 2
        Me.cmdcompute.Text = "Compute a Date"
        Me.cmdcompute.UseVisualStyleBackColor = False
        '
        'cmdquit
        '
        Me.cmdquit.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdquit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdquit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdquit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdquit.Location = New System.Drawing.Point(47, 541)
        Me.cmdquit.Name = "cmdquit"
        Me.cmdquit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdquit.Size = New System.Drawing.Size(135, 95)
        Me.cmdquit.TabIndex = 0
        Me.cmdquit.Text = "Quit"
        Me.cmdquit.UseVisualStyleBackColor = False
        '
        'lblweekday
        '
        Me.lblweekday.BackColor = System.Drawing.Color.Transparent
        Me.lblweekday.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblweekday.Font = New System.Drawing.Font("Georgia", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblweekday.ForeColor = System.Drawing.Color.LightGreen
        Me.lblweekday.Location = New System.Drawing.Point(512, 73)
        Me.lblweekday.Name = "lblweekday"
        Me.lblweekday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblweekday.Size = New System.Drawing.Size(184, 37)
        Me.lblweekday.TabIndex = 26
        Me.lblweekday.Text = "lblweekday"
        Me.lblweekday.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(233, 672)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(704, 48)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Note: Between 6:00 p.m. and midnight the Jewish day is the following day.  This p" & _
            "rogram changes Jewish days displayed based on local time."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblgmt
        '
        Me.lblgmt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblgmt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgmt.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgmt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgmt.Location = New System.Drawing.Point(983, 338)
        Me.lblgmt.Name = "lblgmt"
        Me.lblgmt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgmt.Size = New System.Drawing.Size(153, 32)
        Me.lblgmt.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(657, 338)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(321, 32)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Greenwhich Mean Time (Zulu):"
        '
        'lbltimezone
        '
        Me.lbltimezone.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lbltimezone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltimezone.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimezone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltimezone.Location = New System.Drawing.Point(229, 346)
        Me.lbltimezone.Name = "lbltimezone"
        Me.lbltimezone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltimezone.Size = New System.Drawing.Size(38, 24)
        Me.lbltimezone.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(37, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(186, 24)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Local Time Zone:"
        '
        'lblj
        '
        Me.lblj.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblj.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblj.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblj.Location = New System.Drawing.Point(984, 424)
        Me.lblj.Name = "lblj"
        Me.lblj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblj.Size = New System.Drawing.Size(152, 28)
        Me.lblj.TabIndex = 20
        Me.lblj.Text = "lblj"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(837, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(142, 28)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Jewish Day:"
        '
        'lbljer
        '
        Me.lbljer.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lbljer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljer.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbljer.Location = New System.Drawing.Point(984, 381)
        Me.lbljer.Name = "lbljer"
        Me.lbljer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljer.Size = New System.Drawing.Size(152, 30)
        Me.lbljer.TabIndex = 18
        Me.lbljer.Text = "jerusalem"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(796, 382)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(183, 29)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Jerusalem Time:"
        '
        'lblmessage
        '
        Me.lblmessage.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblmessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmessage.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmessage.Location = New System.Drawing.Point(400, 268)
        Me.lblmessage.Name = "lblmessage"
        Me.lblmessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmessage.Size = New System.Drawing.Size(419, 49)
        Me.lblmessage.TabIndex = 16
        Me.lblmessage.Text = """In all your ways acknowledge Him, and He will direct your paths."" Prov. 3:6"
        Me.lblmessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblreference
        '
        Me.lblreference.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblreference.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblreference.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreference.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblreference.Location = New System.Drawing.Point(858, 478)
        Me.lblreference.Name = "lblreference"
        Me.lblreference.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblreference.Size = New System.Drawing.Size(128, 27)
        Me.lblreference.TabIndex = 15
        Me.lblreference.Text = "refdate"
        Me.lblreference.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbljul
        '
        Me.lbljul.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lbljul.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljul.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbljul.Location = New System.Drawing.Point(37, 424)
        Me.lbljul.Name = "lbljul"
        Me.lbljul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljul.Size = New System.Drawing.Size(129, 28)
        Me.lbljul.TabIndex = 14
        Me.lbljul.Text = "Julian Day:"
        '
        'lblref
        '
        Me.lblref.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblref.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblref.Location = New System.Drawing.Point(246, 478)
        Me.lblref.Name = "lblref"
        Me.lblref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblref.Size = New System.Drawing.Size(606, 27)
        Me.lblref.TabIndex = 13
        Me.lblref.Text = "Reference Date {From Iyar 5, 5708 C.E.  {May 14, 1948 A.D.}:"
        '
        'lbljewish
        '
        Me.lbljewish.BackColor = System.Drawing.Color.Transparent
        Me.lbljewish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljewish.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljewish.ForeColor = System.Drawing.Color.Yellow
        Me.lbljewish.Location = New System.Drawing.Point(821, 104)
        Me.lbljewish.Name = "lbljewish"
        Me.lbljewish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljewish.Size = New System.Drawing.Size(315, 25)
        Me.lbljewish.TabIndex = 12
        Me.lbljewish.Text = "Jewishdate"
        '
        'lbljulian
        '
        Me.lbljulian.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lbljulian.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbljulian.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljulian.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbljulian.Location = New System.Drawing.Point(174, 424)
        Me.lbljulian.Name = "lbljulian"
        Me.lbljulian.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbljulian.Size = New System.Drawing.Size(129, 28)
        Me.lbljulian.TabIndex = 11
        Me.lbljulian.Text = "julian"
        '
        'lbltoday
        '
        Me.lbltoday.BackColor = System.Drawing.Color.Transparent
        Me.lbltoday.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltoday.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltoday.ForeColor = System.Drawing.Color.Yellow
        Me.lbltoday.Location = New System.Drawing.Point(86, 104)
        Me.lbltoday.Name = "lbltoday"
        Me.lbltoday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltoday.Size = New System.Drawing.Size(321, 25)
        Me.lbltoday.TabIndex = 10
        Me.lbltoday.Text = "todays date"
        '
        'lblstardate
        '
        Me.lblstardate.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblstardate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblstardate.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstardate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblstardate.Location = New System.Drawing.Point(174, 381)
        Me.lblstardate.Name = "lblstardate"
        Me.lblstardate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblstardate.Size = New System.Drawing.Size(129, 30)
        Me.lblstardate.TabIndex = 9
        Me.lblstardate.Text = "stardate"
        Me.lblstardate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblstar
        '
        Me.lblstar.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblstar.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblstar.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblstar.Location = New System.Drawing.Point(38, 382)
        Me.lblstar.Name = "lblstar"
        Me.lblstar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblstar.Size = New System.Drawing.Size(130, 29)
        Me.lblstar.TabIndex = 8
        Me.lblstar.Text = "Julian Date:"
        '
        'lblmara
        '
        Me.lblmara.BackColor = System.Drawing.Color.Transparent
        Me.lblmara.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmara.Font = New System.Drawing.Font("Courier New", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmara.ForeColor = System.Drawing.Color.Salmon
        Me.lblmara.Location = New System.Drawing.Point(271, 10)
        Me.lblmara.Name = "lblmara"
        Me.lblmara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmara.Size = New System.Drawing.Size(666, 63)
        Me.lblmara.TabIndex = 7
        Me.lblmara.Text = "Reference Day Calendar"
        '
        'lbltime
        '
        Me.lbltime.BackColor = System.Drawing.Color.Blue
        Me.lbltime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltime.Font = New System.Drawing.Font("Courier New", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.ForeColor = System.Drawing.Color.White
        Me.lbltime.Location = New System.Drawing.Point(82, 139)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltime.Size = New System.Drawing.Size(1048, 105)
        Me.lbltime.TabIndex = 6
        Me.lbltime.Text = "TIME"
        Me.lbltime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(304, 746)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(588, 22)
        Me.Label6.TabIndex = 415
        Me.Label6.Text = "Note: the above clock reads the time from your computer system time"
        '
        'cmdrules
        '
        Me.cmdrules.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmdrules.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdrules.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdrules.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdrules.Location = New System.Drawing.Point(691, 541)
        Me.cmdrules.Name = "cmdrules"
        Me.cmdrules.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdrules.Size = New System.Drawing.Size(135, 95)
        Me.cmdrules.TabIndex = 4
        Me.cmdrules.Text = "Rules For Constructing the Modern Jewish Calendar"
        Me.cmdrules.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(388, 381)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(141, 30)
        Me.Label8.TabIndex = 416
        Me.Label8.Text = "Golden Year:"
        '
        'lblgy
        '
        Me.lblgy.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblgy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgy.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgy.Location = New System.Drawing.Point(537, 381)
        Me.lblgy.Name = "lblgy"
        Me.lblgy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgy.Size = New System.Drawing.Size(36, 28)
        Me.lblgy.TabIndex = 417
        Me.lblgy.Text = "gy"
        Me.lblgy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(388, 424)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(363, 28)
        Me.Label7.TabIndex = 418
        Me.Label7.Text = "Jewish Leap Years:  3,6,8,11,14,17,19"
        '
        'frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(1194, 827)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblgy)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdrules)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdchgtimez)
        Me.Controls.Add(Me.cmdmulti)
        Me.Controls.Add(Me.cmdabout)
        Me.Controls.Add(Me.cmddisph)
        Me.Controls.Add(Me.cmdcompute)
        Me.Controls.Add(Me.cmdquit)
        Me.Controls.Add(Me.lblweekday)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblgmt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbltimezone)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblj)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbljer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblmessage)
        Me.Controls.Add(Me.lblreference)
        Me.Controls.Add(Me.lbljul)
        Me.Controls.Add(Me.lblref)
        Me.Controls.Add(Me.lbljewish)
        Me.Controls.Add(Me.lbljulian)
        Me.Controls.Add(Me.lbltoday)
        Me.Controls.Add(Me.lblstardate)
        Me.Controls.Add(Me.lblstar)
        Me.Controls.Add(Me.lblmara)
        Me.Controls.Add(Me.lbltime)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmmain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MARA-TIME 5.0   <><"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cmdrules As System.Windows.Forms.Button
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblgy As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
#End Region
End Class
