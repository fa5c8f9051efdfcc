' Stand-in for the PowerPacks VB6 compatibility Printer, which is not to be had here. A printer is
' a device: this holds only the two settings that frmhdmulti.cmdsave_Click sets, and prints nothing.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
    Public Class Printer
        Public Property Orientation As Short
        Public Property FontSize As Single
    End Class
End Namespace
