''' <summary>
''' Declares the public Frm_Options class, adding no members in this file.
''' </summary>
Public Class Frm_Options

End Class
