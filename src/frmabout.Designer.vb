<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmabout
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents cmdclose As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.cmdclose = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'List1
		'
		Me.List1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.List1.Location = New System.Drawing.Point(12, 12)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(860, 500)
		Me.List1.TabIndex = 0
		'
		'cmdclose
		'
		Me.cmdclose.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdclose.Location = New System.Drawing.Point(352, 525)
		Me.cmdclose.Name = "cmdclose"
		Me.cmdclose.Size = New System.Drawing.Size(180, 40)
		Me.cmdclose.TabIndex = 1
		Me.cmdclose.Text = "Close this Window"
		'
		'frmabout
		'
		Me.ClientSize = New System.Drawing.Size(884, 580)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.cmdclose)
		Me.Name = "frmabout"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "About"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
