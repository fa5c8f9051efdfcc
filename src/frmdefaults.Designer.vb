<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmdefaults
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public WithEvents txttime As System.Windows.Forms.TextBox
	Public WithEvents cmdsave As System.Windows.Forms.Button
	Public WithEvents cmdclose As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox9 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox10 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox11 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox12 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox13 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox14 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox15 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox16 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox17 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox18 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox19 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox20 As System.Windows.Forms.CheckBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txttime = New System.Windows.Forms.TextBox()
		Me.cmdsave = New System.Windows.Forms.Button()
		Me.cmdclose = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.CheckBox2 = New System.Windows.Forms.CheckBox()
		Me.CheckBox3 = New System.Windows.Forms.CheckBox()
		Me.CheckBox4 = New System.Windows.Forms.CheckBox()
		Me.CheckBox5 = New System.Windows.Forms.CheckBox()
		Me.CheckBox6 = New System.Windows.Forms.CheckBox()
		Me.CheckBox7 = New System.Windows.Forms.CheckBox()
		Me.CheckBox8 = New System.Windows.Forms.CheckBox()
		Me.CheckBox9 = New System.Windows.Forms.CheckBox()
		Me.CheckBox10 = New System.Windows.Forms.CheckBox()
		Me.CheckBox11 = New System.Windows.Forms.CheckBox()
		Me.CheckBox12 = New System.Windows.Forms.CheckBox()
		Me.CheckBox13 = New System.Windows.Forms.CheckBox()
		Me.CheckBox14 = New System.Windows.Forms.CheckBox()
		Me.CheckBox15 = New System.Windows.Forms.CheckBox()
		Me.CheckBox16 = New System.Windows.Forms.CheckBox()
		Me.CheckBox17 = New System.Windows.Forms.CheckBox()
		Me.CheckBox18 = New System.Windows.Forms.CheckBox()
		Me.CheckBox19 = New System.Windows.Forms.CheckBox()
		Me.CheckBox20 = New System.Windows.Forms.CheckBox()
		Me.SuspendLayout()
		'
		'CheckBox1 to CheckBox20: two columns of ten
		'
		Dim boxes() As System.Windows.Forms.CheckBox = {Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, _
			Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, _
			Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20}
		For N As Integer = 0 To 19
			boxes(N).Location = New System.Drawing.Point(20 + (N \ 10) * 440, 80 + (N Mod 10) * 32)
			boxes(N).Name = "CheckBox" & (N + 1)
			boxes(N).Size = New System.Drawing.Size(430, 28)
			boxes(N).TabIndex = N + 2
			Me.Controls.Add(boxes(N))
		Next N
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(20, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(300, 24)
		Me.Label1.Text = "Local Time Zone (hours from Greenwich):"
		'
		'txttime
		'
		Me.txttime.Location = New System.Drawing.Point(330, 20)
		Me.txttime.Name = "txttime"
		Me.txttime.Size = New System.Drawing.Size(60, 24)
		Me.txttime.TabIndex = 0
		Me.txttime.Text = "-6"
		'
		'cmdsave
		'
		Me.cmdsave.Location = New System.Drawing.Point(560, 16)
		Me.cmdsave.Name = "cmdsave"
		Me.cmdsave.Size = New System.Drawing.Size(140, 40)
		Me.cmdsave.TabIndex = 1
		Me.cmdsave.Text = "Save Changes"
		'
		'cmdclose
		'
		Me.cmdclose.Location = New System.Drawing.Point(720, 16)
		Me.cmdclose.Name = "cmdclose"
		Me.cmdclose.Size = New System.Drawing.Size(160, 40)
		Me.cmdclose.TabIndex = 22
		Me.cmdclose.Text = "Close this Window"
		'
		'frmdefaults
		'
		Me.ClientSize = New System.Drawing.Size(900, 410)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txttime)
		Me.Controls.Add(Me.cmdsave)
		Me.Controls.Add(Me.cmdclose)
		Me.Font = New System.Drawing.Font("Georgia", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "frmdefaults"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Set Program Defaults"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
