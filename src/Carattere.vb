Imports System.Windows.Forms
Imports System.Drawing.Text

''' <summary>
''' Friend, so only code in this assembly can use it.
''' </summary>
Friend Class Carattere
End Class
