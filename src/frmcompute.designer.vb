Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmcompute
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
	Public WithEvents txtyyyy As System.Windows.Forms.TextBox
	Public WithEvents txtdd As System.Windows.Forms.TextBox
	Public WithEvents txtmm As System.Windows.Forms.TextBox
	Public WithEvents cmdcompute As System.Windows.Forms.Button
	Public WithEvents cmdquit As System.Windows.Forms.Button
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmcompute))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtyyyy = New System.Windows.Forms.TextBox()
        Me.txtdd = New System.Windows.Forms.TextBox()
        Me.txtmm = New System.Windows.Forms.TextBox()
        Me.cmdcompute = New System.Windows.Forms.Button()
        Me.cmdquit = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtyyyy
        '
        Me.txtyyyy.AcceptsReturn = True
        Me.txtyyyy.BackColor = System.Drawing.SystemColors.Window
        Me.txtyyyy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtyyyy.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyyyy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtyyyy.Location = New System.Drawing.Point(631, 370)
        Me.txtyyyy.MaxLength = 0
        Me.txtyyyy.Name = "txtyyyy"
        Me.txtyyyy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtyyyy.Size = New System.Drawing.Size(71, 26)
        Me.txtyyyy.TabIndex = 4
        '
        'txtdd
        '
        Me.txtdd.AcceptsReturn = True
        Me.txtdd.BackColor = System.Drawing.SystemColors.Window
        Me.txtdd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtdd.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtdd.Location = New System.Drawing.Point(564, 370)
        Me.txtdd.MaxLength = 0
        Me.txtdd.Name = "txtdd"
        Me.txtdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdd.Size = New System.Drawing.Size(46, 26)
        Me.txtdd.TabIndex = 3
        '
        'txtmm
        '
        Me.txtmm.AcceptsReturn = True
        Me.txtmm.BackColor = System.Drawing.SystemColors.Window
        Me.txtmm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmm.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtmm.Location = New System.Drawing.Point(504, 370)
        Me.txtmm.MaxLength = 0
        Me.txtmm.Name = "txtmm"
        Me.txtmm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmm.Size = New System.Drawing.Size(41, 26)
        Me.txtmm.TabIndex = 2
        '
        'cmdcompute
        '
        Me.cmdcompute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdcompute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcompute.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcompute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcompute.Location = New System.Drawing.Point(666, 179)
        Me.cmdcompute.Name = "cmdcompute"
        Me.cmdcompute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcompute.Size = New System.Drawing.Size(126, 55)
        Me.cmdcompute.TabIndex = 1
        Me.cmdcompute.Text = "Compute"
        Me.cmdcompute.UseVisualStyleBackColor = False
        '
        'cmdquit
        '
        Me.cmdquit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdquit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdquit.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdquit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdquit.Location = New System.Drawing.Point(666, 101)
        Me.cmdquit.Name = "cmdquit"
        Me.cmdquit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdquit.Size = New System.Drawing.Size(126, 63)
        Me.cmdquit.TabIndex = 0
        Me.cmdquit.Text = "Close this Window"
        Me.cmdquit.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(616, 370)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(9, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "/"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(549, 370)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(9, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "/"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(24, 313)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(370, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "For B.C. dates use a minus '-' sign before the year."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 373)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(474, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Enter a Gregorian (Normal)  Date in the form (MM/DD/+YYYY):"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(503, 123)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(106, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(345, 33)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Compute A Reference Date"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(24, 424)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(322, 59)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Note: Dates for Easter prior to 325 A.D. and Christmas prior to 336 A.D. when tho" & _
            "se dates were officially set are questionable."
        '
        'frmcompute
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1123, 559)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtyyyy)
        Me.Controls.Add(Me.txtdd)
        Me.Controls.Add(Me.txtmm)
        Me.Controls.Add(Me.cmdcompute)
        Me.Controls.Add(Me.cmdquit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmcompute"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compute a Reference Date"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Public WithEvents Label7 As System.Windows.Forms.Label
#End Region 
End Class
