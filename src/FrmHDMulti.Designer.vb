<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmhdmulti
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
	Public WithEvents txttab As System.Windows.Forms.TextBox
	Public WithEvents cmdmonths As System.Windows.Forms.Button
	Public WithEvents cmdsave As System.Windows.Forms.Button
	Public WithEvents txtend As System.Windows.Forms.TextBox
	Public WithEvents txtfileout As System.Windows.Forms.TextBox
	Public WithEvents txtbegin As System.Windows.Forms.TextBox
	Public WithEvents cmdclose As System.Windows.Forms.Button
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmhdmulti))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txttab = New System.Windows.Forms.TextBox()
        Me.cmdmonths = New System.Windows.Forms.Button()
        Me.cmdsave = New System.Windows.Forms.Button()
        Me.txtend = New System.Windows.Forms.TextBox()
        Me.txtfileout = New System.Windows.Forms.TextBox()
        Me.txtbegin = New System.Windows.Forms.TextBox()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdsavenm = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txttab
        '
        Me.txttab.AcceptsReturn = True
        Me.txttab.BackColor = System.Drawing.SystemColors.Window
        Me.txttab.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txttab.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttab.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txttab.Location = New System.Drawing.Point(575, 131)
        Me.txttab.MaxLength = 0
        Me.txttab.Name = "txttab"
        Me.txttab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttab.Size = New System.Drawing.Size(33, 26)
        Me.txttab.TabIndex = 7
        Me.txttab.Text = "Text1"
        '
        'cmdmonths
        '
        Me.cmdmonths.BackColor = System.Drawing.SystemColors.Control
        Me.cmdmonths.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdmonths.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdmonths.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdmonths.Location = New System.Drawing.Point(463, 29)
        Me.cmdmonths.Name = "cmdmonths"
        Me.cmdmonths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdmonths.Size = New System.Drawing.Size(127, 49)
        Me.cmdmonths.TabIndex = 5
        Me.cmdmonths.Text = "Save Months to Text File"
        Me.cmdmonths.UseVisualStyleBackColor = False
        '
        'cmdsave
        '
        Me.cmdsave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdsave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsave.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsave.Location = New System.Drawing.Point(211, 29)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsave.Size = New System.Drawing.Size(131, 49)
        Me.cmdsave.TabIndex = 4
        Me.cmdsave.Text = "Save Holy Days toText File"
        Me.cmdsave.UseVisualStyleBackColor = False
        '
        'txtend
        '
        Me.txtend.AcceptsReturn = True
        Me.txtend.BackColor = System.Drawing.SystemColors.Window
        Me.txtend.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtend.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtend.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtend.Location = New System.Drawing.Point(336, 312)
        Me.txtend.MaxLength = 0
        Me.txtend.Name = "txtend"
        Me.txtend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtend.Size = New System.Drawing.Size(83, 26)
        Me.txtend.TabIndex = 2
        '
        'txtfileout
        '
        Me.txtfileout.AcceptsReturn = True
        Me.txtfileout.BackColor = System.Drawing.SystemColors.Window
        Me.txtfileout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtfileout.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfileout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtfileout.Location = New System.Drawing.Point(336, 193)
        Me.txtfileout.MaxLength = 0
        Me.txtfileout.Name = "txtfileout"
        Me.txtfileout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfileout.Size = New System.Drawing.Size(223, 26)
        Me.txtfileout.TabIndex = 0
        Me.txtfileout.Text = "c:\www\filename.txt"
        '
        'txtbegin
        '
        Me.txtbegin.AcceptsReturn = True
        Me.txtbegin.BackColor = System.Drawing.SystemColors.Window
        Me.txtbegin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbegin.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbegin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbegin.Location = New System.Drawing.Point(336, 266)
        Me.txtbegin.MaxLength = 0
        Me.txtbegin.Name = "txtbegin"
        Me.txtbegin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbegin.Size = New System.Drawing.Size(83, 26)
        Me.txtbegin.TabIndex = 1
        '
        'cmdclose
        '
        Me.cmdclose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdclose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdclose.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdclose.Location = New System.Drawing.Point(27, 29)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdclose.Size = New System.Drawing.Size(99, 49)
        Me.cmdclose.TabIndex = 3
        Me.cmdclose.Text = "Close Window"
        Me.cmdclose.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(335, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(234, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Tab Delimited?(0=no, 1=yes)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(363, 370)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(453, 102)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(74, 321)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(223, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter Ending Gregorian Year [yyyy]:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(75, 266)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(243, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Enter Beginning Gregorian Year [yyyy]:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(74, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(230, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Enter Text File path and name:"
        '
        'cmdsavenm
        '
        Me.cmdsavenm.BackColor = System.Drawing.SystemColors.Control
        Me.cmdsavenm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsavenm.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavenm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsavenm.Location = New System.Drawing.Point(703, 29)
        Me.cmdsavenm.Name = "cmdsavenm"
        Me.cmdsavenm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsavenm.Size = New System.Drawing.Size(143, 49)
        Me.cmdsavenm.TabIndex = 6
        Me.cmdsavenm.Text = "Save  New Moons  To Text File"
        Me.cmdsavenm.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(239, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(633, 30)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "WARNING: Wait until the SAVED message appears before closing window."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(57, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(261, 49)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Tab delimited files can be imported into databases or spreadsheets."
        '
        'frmhdmulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1021, 586)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdsavenm)
        Me.Controls.Add(Me.txttab)
        Me.Controls.Add(Me.cmdmonths)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.txtfileout)
        Me.Controls.Add(Me.txtbegin)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmhdmulti"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi Year Computations"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdsavenm As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
#End Region 
End Class
