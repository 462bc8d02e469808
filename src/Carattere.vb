Imports System.Windows.Forms
Imports System.Drawing.Text

''' <summary>
''' Declares an empty class, visible only within its own assembly, with no members.
''' </summary>
Friend Class Carattere
End Class
