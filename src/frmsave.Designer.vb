<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsave
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public WithEvents lblsave As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.lblsave = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'lblsave
		'
		Me.lblsave.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsave.Location = New System.Drawing.Point(12, 12)
		Me.lblsave.Name = "lblsave"
		Me.lblsave.Size = New System.Drawing.Size(560, 140)
		Me.lblsave.TabIndex = 0
		'
		'frmsave
		'
		Me.ClientSize = New System.Drawing.Size(584, 164)
		Me.Controls.Add(Me.lblsave)
		Me.Name = "frmsave"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Saving"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
