Option Strict Off
Option Explicit On
''' <summary>
''' Progress window of frmhdmulti's three save buttons; they show, fill and hide it.
''' </summary>
Friend Class frmsave
	Inherits System.Windows.Forms.Form
End Class
